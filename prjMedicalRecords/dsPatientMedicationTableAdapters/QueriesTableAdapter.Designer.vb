Namespace dsPatientMedicationTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Public Class QueriesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _commandCollection() As Global.System.Data.IDbCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.IDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.IDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            CType(Me._commandCollection(0),Global.System.Data.SqlServerCe.SqlCeCommand).Connection = New Global.System.Data.SqlServerCe.SqlCeConnection("Data Source ="".\MedicalRecords.sdf""")
            CType(Me._commandCollection(0),Global.System.Data.SqlServerCe.SqlCeCommand).CommandText = "SELECT     tblPatientMedication.PatientID, tblPatientMedication.MedicationID, tblP"& _ 
                "atient.PatientFirstName, tblPatient.PatientSurname, tblPatientMedication.Active,"& _ 
                " "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      tblMedication.MedicationTitle, tblMedication.Medication"& _ 
                "Strength, tblPatientMedication.InitialStock, tblPatientMedication.DailyQuantity,"& _ 
                " "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      tblPatientMedication.StartDate"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         tblPatient I"& _ 
                "NNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      tblMedication INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"              "& _ 
                "        tblPatientMedication ON tblMedication.MedicationID = tblPatientMedic"& _ 
                "ation.MedicationID ON tblPatient.PatientID = tblPatientMedication.PatientID"
            CType(Me._commandCollection(0),Global.System.Data.SqlServerCe.SqlCeCommand).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function qryPatientMedication() As Global.System.Nullable(Of Integer)
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = CType(Me.CommandCollection(0),Global.System.Data.SqlServerCe.SqlCeCommand)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Global.System.Nullable(Of Integer)
            Try 
                Dim result As Object = command.ExecuteScalar
                If ((result Is Nothing)  _
                            OrElse (result.GetType Is GetType(Global.System.DBNull))) Then
                    returnValue = New Global.System.Nullable(Of Integer)()
                Else
                    returnValue = New Global.System.Nullable(Of Integer)(CInt(result))
                End If
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
End Namespace
