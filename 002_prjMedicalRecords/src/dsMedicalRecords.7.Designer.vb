Option Strict Off
Option Explicit On

Partial Public Class dsMedicalRecords
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblSurgeryRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SurgeryName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSurgery.SurgeryNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SurgeryName' in table 'tblSurgery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSurgery.SurgeryNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SurgeryPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSurgery.SurgeryPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SurgeryPhone' in table 'tblSurgery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSurgery.SurgeryPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SurgeryAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSurgery.SurgeryAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SurgeryAddress1' in table 'tblSurgery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSurgery.SurgeryAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SurgeryAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSurgery.SurgeryAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SurgeryAddress2' in table 'tblSurgery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSurgery.SurgeryAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SurgeryTown() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSurgery.SurgeryTownColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SurgeryTown' in table 'tblSurgery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSurgery.SurgeryTownColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SurgeryCounty() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSurgery.SurgeryCountyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SurgeryCounty' in table 'tblSurgery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSurgery.SurgeryCountyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SurgeryAltPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSurgery.SurgeryAltPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SurgeryAltPhone' in table 'tblSurgery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSurgery.SurgeryAltPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SurgeryPostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSurgery.SurgeryPostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SurgeryPostCode' in table 'tblSurgery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSurgery.SurgeryPostCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSurgeryNameNull() As Boolean
            Return Me.IsNull(Me.tabletblSurgery.SurgeryNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSurgeryNameNull()
            Me(Me.tabletblSurgery.SurgeryNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSurgeryPhoneNull() As Boolean
            Return Me.IsNull(Me.tabletblSurgery.SurgeryPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSurgeryPhoneNull()
            Me(Me.tabletblSurgery.SurgeryPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSurgeryAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblSurgery.SurgeryAddress1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSurgeryAddress1Null()
            Me(Me.tabletblSurgery.SurgeryAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSurgeryAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblSurgery.SurgeryAddress2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSurgeryAddress2Null()
            Me(Me.tabletblSurgery.SurgeryAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSurgeryTownNull() As Boolean
            Return Me.IsNull(Me.tabletblSurgery.SurgeryTownColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSurgeryTownNull()
            Me(Me.tabletblSurgery.SurgeryTownColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSurgeryCountyNull() As Boolean
            Return Me.IsNull(Me.tabletblSurgery.SurgeryCountyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSurgeryCountyNull()
            Me(Me.tabletblSurgery.SurgeryCountyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSurgeryAltPhoneNull() As Boolean
            Return Me.IsNull(Me.tabletblSurgery.SurgeryAltPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSurgeryAltPhoneNull()
            Me(Me.tabletblSurgery.SurgeryAltPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSurgeryPostCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblSurgery.SurgeryPostCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSurgeryPostCodeNull()
            Me(Me.tabletblSurgery.SurgeryPostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblDoctorSurgeryRows() As tblDoctorSurgeryRow()
            If (Me.Table.ChildRelations("FK_tblSurgery_tblDoctorSurgery") Is Nothing) Then
                Return New tblDoctorSurgeryRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblSurgery_tblDoctorSurgery")),tblDoctorSurgeryRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblDoctorPatientRows() As tblDoctorPatientRow()
            If (Me.Table.ChildRelations("FK_tblSurgery_tblDoctorPatient") Is Nothing) Then
                Return New tblDoctorPatientRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblSurgery_tblDoctorPatient")),tblDoctorPatientRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblDoctorPatientRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblDoctorPatient As tblDoctorPatientDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblDoctorPatient = CType(Me.Table,tblDoctorPatientDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DoctorPatientID() As Integer
            Get
                Return CType(Me(Me.tabletblDoctorPatient.DoctorPatientIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblDoctorPatient.DoctorPatientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DoctorID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblDoctorPatient.DoctorIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DoctorID' in table 'tblDoctorPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDoctorPatient.DoctorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PatientID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblDoctorPatient.PatientIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PatientID' in table 'tblDoctorPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDoctorPatient.PatientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AppointmentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblDoctorPatient.AppointmentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AppointmentDate' in table 'tblDoctorPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDoctorPatient.AppointmentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AppointmentTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblDoctorPatient.AppointmentTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AppointmentTime' in table 'tblDoctorPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDoctorPatient.AppointmentTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SurgeryID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblDoctorPatient.SurgeryIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SurgeryID' in table 'tblDoctorPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDoctorPatient.SurgeryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSurgeryRow() As tblSurgeryRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblSurgery_tblDoctorPatient")),tblSurgeryRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblSurgery_tblDoctorPatient"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblPatientRow() As tblPatientRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblPatient_tblDoctorPatient")),tblPatientRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblPatient_tblDoctorPatient"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblDoctorRow() As tblDoctorRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblDoctor_tblDoctorPatient")),tblDoctorRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblDoctor_tblDoctorPatient"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDoctorIDNull() As Boolean
            Return Me.IsNull(Me.tabletblDoctorPatient.DoctorIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDoctorIDNull()
            Me(Me.tabletblDoctorPatient.DoctorIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatientIDNull() As Boolean
            Return Me.IsNull(Me.tabletblDoctorPatient.PatientIDColumn)
        End Function
        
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
    Partial Public Class tblDoctorSurgeryRow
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
        Public Property tblSurgeryRow() As tblSurgeryRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblSurgery_tblDoctorSurgery")),tblSurgeryRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblSurgery_tblDoctorSurgery"))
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
    Partial Public Class tblMedicationRow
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
    Partial Public Class tblPatientRow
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
        
    End Class
    
End Class
