Option Strict Off
Option Explicit On

Partial Public Class dsMedicalRecords
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblDoctorPatientRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblDoctorPatient As tblDoctorPatientDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPatientIDNull()
            Me(Me.tabletblDoctorPatient.PatientIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAppointmentDateNull() As Boolean
            Return Me.IsNull(Me.tabletblDoctorPatient.AppointmentDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAppointmentDateNull()
            Me(Me.tabletblDoctorPatient.AppointmentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAppointmentTimeNull() As Boolean
            Return Me.IsNull(Me.tabletblDoctorPatient.AppointmentTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAppointmentTimeNull()
            Me(Me.tabletblDoctorPatient.AppointmentTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSurgeryIDNull() As Boolean
            Return Me.IsNull(Me.tabletblDoctorPatient.SurgeryIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSurgeryIDNull()
            Me(Me.tabletblDoctorPatient.SurgeryIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblDoctorSurgeryRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblDoctorSurgery As tblDoctorSurgeryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblDoctorSurgery = CType(Me.Table,tblDoctorSurgeryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DoctorSurgeryID() As Integer
            Get
                Return CType(Me(Me.tabletblDoctorSurgery.DoctorSurgeryIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblDoctorSurgery.DoctorSurgeryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DoctorID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblDoctorSurgery.DoctorIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DoctorID' in table 'tblDoctorSurgery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDoctorSurgery.DoctorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SurgeryID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblDoctorSurgery.SurgeryIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SurgeryID' in table 'tblDoctorSurgery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDoctorSurgery.SurgeryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblDoctorRow() As tblDoctorRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblDoctor_tblDoctorSurgery")),tblDoctorRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblDoctor_tblDoctorSurgery"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSurgeryRow() As tblSurgeryRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblSurgery_tblDoctorSurgery")),tblSurgeryRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblSurgery_tblDoctorSurgery"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDoctorIDNull() As Boolean
            Return Me.IsNull(Me.tabletblDoctorSurgery.DoctorIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDoctorIDNull()
            Me(Me.tabletblDoctorSurgery.DoctorIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSurgeryIDNull() As Boolean
            Return Me.IsNull(Me.tabletblDoctorSurgery.SurgeryIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSurgeryIDNull()
            Me(Me.tabletblDoctorSurgery.SurgeryIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblMedicationRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblMedication As tblMedicationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblMedication = CType(Me.Table,tblMedicationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MedicationID() As Integer
            Get
                Return CType(Me(Me.tabletblMedication.MedicationIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblMedication.MedicationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MedicationTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMedication.MedicationTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedicationTitle' in table 'tblMedication' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMedication.MedicationTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MedicationStrength() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMedication.MedicationStrengthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedicationStrength' in table 'tblMedication' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMedication.MedicationStrengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMedicationTitleNull() As Boolean
            Return Me.IsNull(Me.tabletblMedication.MedicationTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMedicationTitleNull()
            Me(Me.tabletblMedication.MedicationTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMedicationStrengthNull() As Boolean
            Return Me.IsNull(Me.tabletblMedication.MedicationStrengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMedicationStrengthNull()
            Me(Me.tabletblMedication.MedicationStrengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblReOrderMedicationRows() As tblReOrderMedicationRow()
            If (Me.Table.ChildRelations("FK_tblMedication_tblReOrderMedication") Is Nothing) Then
                Return New tblReOrderMedicationRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblMedication_tblReOrderMedication")),tblReOrderMedicationRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPharmacyMedicationRows() As tblPharmacyMedicationRow()
            If (Me.Table.ChildRelations("FK_tblMedication_tblPharmacyMedication") Is Nothing) Then
                Return New tblPharmacyMedicationRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblMedication_tblPharmacyMedication")),tblPharmacyMedicationRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPatientMedicationRows() As tblPatientMedicationRow()
            If (Me.Table.ChildRelations("tblMedication_tblPatientMedication") Is Nothing) Then
                Return New tblPatientMedicationRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblMedication_tblPatientMedication")),tblPatientMedicationRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblPatientRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblPatient As tblPatientDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPatient = CType(Me.Table,tblPatientDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PatientID() As Integer
            Get
                Return CType(Me(Me.tabletblPatient.PatientIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPatient.PatientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PatientFirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPatient.PatientFirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PatientFirstName' in table 'tblPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPatient.PatientFirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PatientSurname() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPatient.PatientSurnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PatientSurname' in table 'tblPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPatient.PatientSurnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PatientDoB() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblPatient.PatientDoBColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PatientDoB' in table 'tblPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPatient.PatientDoBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PatientAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPatient.PatientAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PatientAddress1' in table 'tblPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPatient.PatientAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PatientAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPatient.PatientAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PatientAddress2' in table 'tblPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPatient.PatientAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PatientTown() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPatient.PatientTownColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PatientTown' in table 'tblPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPatient.PatientTownColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PatientCounty() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPatient.PatientCountyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PatientCounty' in table 'tblPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPatient.PatientCountyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PatientPostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPatient.PatientPostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PatientPostCode' in table 'tblPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPatient.PatientPostCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PatientMobileNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPatient.PatientMobileNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PatientMobileNo' in table 'tblPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPatient.PatientMobileNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatientFirstNameNull() As Boolean
            Return Me.IsNull(Me.tabletblPatient.PatientFirstNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPatientFirstNameNull()
            Me(Me.tabletblPatient.PatientFirstNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatientSurnameNull() As Boolean
            Return Me.IsNull(Me.tabletblPatient.PatientSurnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPatientSurnameNull()
            Me(Me.tabletblPatient.PatientSurnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatientDoBNull() As Boolean
            Return Me.IsNull(Me.tabletblPatient.PatientDoBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPatientDoBNull()
            Me(Me.tabletblPatient.PatientDoBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatientAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblPatient.PatientAddress1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPatientAddress1Null()
            Me(Me.tabletblPatient.PatientAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatientAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblPatient.PatientAddress2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPatientAddress2Null()
            Me(Me.tabletblPatient.PatientAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatientTownNull() As Boolean
            Return Me.IsNull(Me.tabletblPatient.PatientTownColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPatientTownNull()
            Me(Me.tabletblPatient.PatientTownColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatientCountyNull() As Boolean
            Return Me.IsNull(Me.tabletblPatient.PatientCountyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPatientCountyNull()
            Me(Me.tabletblPatient.PatientCountyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatientPostCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblPatient.PatientPostCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPatientPostCodeNull()
            Me(Me.tabletblPatient.PatientPostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatientMobileNoNull() As Boolean
            Return Me.IsNull(Me.tabletblPatient.PatientMobileNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPatientMobileNoNull()
            Me(Me.tabletblPatient.PatientMobileNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblReOrderMedicationRows() As tblReOrderMedicationRow()
            If (Me.Table.ChildRelations("FK_tblPatient_tblReOrderMedication") Is Nothing) Then
                Return New tblReOrderMedicationRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblPatient_tblReOrderMedication")),tblReOrderMedicationRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPatientMedicationRows() As tblPatientMedicationRow()
            If (Me.Table.ChildRelations("tblPatient_tblPatientMedication") Is Nothing) Then
                Return New tblPatientMedicationRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblPatient_tblPatientMedication")),tblPatientMedicationRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblDoctorPatientRows() As tblDoctorPatientRow()
            If (Me.Table.ChildRelations("FK_tblPatient_tblDoctorPatient") Is Nothing) Then
                Return New tblDoctorPatientRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblPatient_tblDoctorPatient")),tblDoctorPatientRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblPatientMedicationRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblPatientMedication As tblPatientMedicationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPatientMedication = CType(Me.Table,tblPatientMedicationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PatientMedicationID() As Integer
            Get
                Return CType(Me(Me.tabletblPatientMedication.PatientMedicationIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPatientMedication.PatientMedicationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PatientID() As Integer
            Get
                Return CType(Me(Me.tabletblPatientMedication.PatientIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPatientMedication.PatientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MedicationID() As Integer
            Get
                Return CType(Me(Me.tabletblPatientMedication.MedicationIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPatientMedication.MedicationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Active() As Boolean
            Get
                Return CType(Me(Me.tabletblPatientMedication.ActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblPatientMedication.ActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InitialStock() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPatientMedication.InitialStockColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InitialStock' in table 'tblPatientMedication' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPatientMedication.InitialStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DailyQuantity() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPatientMedication.DailyQuantityColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DailyQuantity' in table 'tblPatientMedication' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPatientMedication.DailyQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblPatientMedication.StartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartDate' in table 'tblPatientMedication' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPatientMedication.StartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblMedicationRow() As tblMedicationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblMedication_tblPatientMedication")),tblMedicationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblMedication_tblPatientMedication"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblPatientRow() As tblPatientRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblPatient_tblPatientMedication")),tblPatientRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblPatient_tblPatientMedication"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInitialStockNull() As Boolean
            Return Me.IsNull(Me.tabletblPatientMedication.InitialStockColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInitialStockNull()
            Me(Me.tabletblPatientMedication.InitialStockColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDailyQuantityNull() As Boolean
            Return Me.IsNull(Me.tabletblPatientMedication.DailyQuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDailyQuantityNull()
            Me(Me.tabletblPatientMedication.DailyQuantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStartDateNull() As Boolean
            Return Me.IsNull(Me.tabletblPatientMedication.StartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStartDateNull()
            Me(Me.tabletblPatientMedication.StartDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblPharmacyRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblPharmacy As tblPharmacyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPharmacy = CType(Me.Table,tblPharmacyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PharmacyID() As Integer
            Get
                Return CType(Me(Me.tabletblPharmacy.PharmacyIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPharmacy.PharmacyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PharmacyName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPharmacy.PharmacyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PharmacyName' in table 'tblPharmacy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPharmacy.PharmacyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PharmacyNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPharmacy.PharmacyNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PharmacyNumber' in table 'tblPharmacy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPharmacy.PharmacyNumberColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
