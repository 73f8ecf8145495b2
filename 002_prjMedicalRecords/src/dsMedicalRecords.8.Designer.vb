Partial Public Class dsMedicalRecords
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblPatientRow
        Inherits Global.System.Data.DataRow
        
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
    Partial Public Class tblPatientMedicationRow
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DailyQuantity' in table 'tblPatientMedication' is DBNull.", e)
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
        Public Property tblPatientRow() As tblPatientRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblPatient_tblPatientMedication")),tblPatientRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblPatient_tblPatientMedication"))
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PharmacyAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPharmacy.PharmacyAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PharmacyAddress1' in table 'tblPharmacy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPharmacy.PharmacyAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PharmacyAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPharmacy.PharmacyAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PharmacyAddress2' in table 'tblPharmacy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPharmacy.PharmacyAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PharmacyTown() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPharmacy.PharmacyTownColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PharmacyTown' in table 'tblPharmacy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPharmacy.PharmacyTownColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PharmacyCounty() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPharmacy.PharmacyCountyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PharmacyCounty' in table 'tblPharmacy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPharmacy.PharmacyCountyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PharmacyPostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPharmacy.PharmacyPostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PharmacyPostCode' in table 'tblPharmacy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPharmacy.PharmacyPostCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPharmacyNameNull() As Boolean
            Return Me.IsNull(Me.tabletblPharmacy.PharmacyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPharmacyNameNull()
            Me(Me.tabletblPharmacy.PharmacyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPharmacyNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblPharmacy.PharmacyNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPharmacyNumberNull()
            Me(Me.tabletblPharmacy.PharmacyNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPharmacyAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblPharmacy.PharmacyAddress1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPharmacyAddress1Null()
            Me(Me.tabletblPharmacy.PharmacyAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPharmacyAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblPharmacy.PharmacyAddress2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPharmacyAddress2Null()
            Me(Me.tabletblPharmacy.PharmacyAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPharmacyTownNull() As Boolean
            Return Me.IsNull(Me.tabletblPharmacy.PharmacyTownColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPharmacyTownNull()
            Me(Me.tabletblPharmacy.PharmacyTownColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPharmacyCountyNull() As Boolean
            Return Me.IsNull(Me.tabletblPharmacy.PharmacyCountyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPharmacyCountyNull()
            Me(Me.tabletblPharmacy.PharmacyCountyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPharmacyPostCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblPharmacy.PharmacyPostCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPharmacyPostCodeNull()
            Me(Me.tabletblPharmacy.PharmacyPostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPharmacyMedicationRows() As tblPharmacyMedicationRow()
            If (Me.Table.ChildRelations("FK_tblPharmacy_tblPharmacyMedication") Is Nothing) Then
                Return New tblPharmacyMedicationRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblPharmacy_tblPharmacyMedication")),tblPharmacyMedicationRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblPharmacyMedicationRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblPharmacyMedication As tblPharmacyMedicationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPharmacyMedication = CType(Me.Table,tblPharmacyMedicationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PharmacyMedicationID() As Integer
            Get
                Return CType(Me(Me.tabletblPharmacyMedication.PharmacyMedicationIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPharmacyMedication.PharmacyMedicationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PharmacyID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPharmacyMedication.PharmacyIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PharmacyID' in table 'tblPharmacyMedication' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPharmacyMedication.PharmacyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MedicationID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPharmacyMedication.MedicationIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedicationID' in table 'tblPharmacyMedication' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPharmacyMedication.MedicationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblPharmacyRow() As tblPharmacyRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblPharmacy_tblPharmacyMedication")),tblPharmacyRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblPharmacy_tblPharmacyMedication"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblMedicationRow() As tblMedicationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblMedication_tblPharmacyMedication")),tblMedicationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblMedication_tblPharmacyMedication"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPharmacyIDNull() As Boolean
            Return Me.IsNull(Me.tabletblPharmacyMedication.PharmacyIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPharmacyIDNull()
            Me(Me.tabletblPharmacyMedication.PharmacyIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMedicationIDNull() As Boolean
            Return Me.IsNull(Me.tabletblPharmacyMedication.MedicationIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMedicationIDNull()
            Me(Me.tabletblPharmacyMedication.MedicationIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblDoctorRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblDoctorRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblDoctorRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblDoctorRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class tblSurgeryRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblSurgeryRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblSurgeryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
End Class
