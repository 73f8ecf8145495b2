Partial Public Class dsMedicalRecords
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblPharmacyRow
        Inherits Global.System.Data.DataRow
        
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
        Public Function GettblReOrderMedicationRows() As tblReOrderMedicationRow()
            If (Me.Table.ChildRelations("FK_tblPharmacy_tblReOrderMedication") Is Nothing) Then
                Return New tblReOrderMedicationRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblPharmacy_tblReOrderMedication")),tblReOrderMedicationRow())
            End If
        End Function
        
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
    Public Class tblPharmacyMedicationRow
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
        Public Property tblMedicationRow() As tblMedicationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblMedication_tblPharmacyMedication")),tblMedicationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblMedication_tblPharmacyMedication"))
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblReOrderMedicationRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblReOrderMedication As tblReOrderMedicationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblReOrderMedication = CType(Me.Table,tblReOrderMedicationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReorderID() As Integer
            Get
                Return CType(Me(Me.tabletblReOrderMedication.ReorderIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblReOrderMedication.ReorderIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PatientID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblReOrderMedication.PatientIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PatientID' in table 'tblReOrderMedication' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblReOrderMedication.PatientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SurgeryID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblReOrderMedication.SurgeryIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SurgeryID' in table 'tblReOrderMedication' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblReOrderMedication.SurgeryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PharmacyID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblReOrderMedication.PharmacyIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PharmacyID' in table 'tblReOrderMedication' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblReOrderMedication.PharmacyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DoctorID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblReOrderMedication.DoctorIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DoctorID' in table 'tblReOrderMedication' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblReOrderMedication.DoctorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReOrderDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblReOrderMedication.ReOrderDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReOrderDate' in table 'tblReOrderMedication' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblReOrderMedication.ReOrderDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefillDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblReOrderMedication.RefillDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefillDate' in table 'tblReOrderMedication' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblReOrderMedication.RefillDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefillQty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblReOrderMedication.RefillQtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefillQty' in table 'tblReOrderMedication' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblReOrderMedication.RefillQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MedicationID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblReOrderMedication.MedicationIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedicationID' in table 'tblReOrderMedication' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblReOrderMedication.MedicationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblPharmacyRow() As tblPharmacyRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblPharmacy_tblReOrderMedication")),tblPharmacyRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblPharmacy_tblReOrderMedication"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblPatientRow() As tblPatientRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblPatient_tblReOrderMedication")),tblPatientRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblPatient_tblReOrderMedication"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblMedicationRow() As tblMedicationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblMedication_tblReOrderMedication")),tblMedicationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblMedication_tblReOrderMedication"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSurgeryRow() As tblSurgeryRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblSurgery_tblReOrderMedication")),tblSurgeryRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblSurgery_tblReOrderMedication"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblDoctorRow() As tblDoctorRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblDoctor_tblReOrderMedication")),tblDoctorRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblDoctor_tblReOrderMedication"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatientIDNull() As Boolean
            Return Me.IsNull(Me.tabletblReOrderMedication.PatientIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPatientIDNull()
            Me(Me.tabletblReOrderMedication.PatientIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSurgeryIDNull() As Boolean
            Return Me.IsNull(Me.tabletblReOrderMedication.SurgeryIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSurgeryIDNull()
            Me(Me.tabletblReOrderMedication.SurgeryIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPharmacyIDNull() As Boolean
            Return Me.IsNull(Me.tabletblReOrderMedication.PharmacyIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPharmacyIDNull()
            Me(Me.tabletblReOrderMedication.PharmacyIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDoctorIDNull() As Boolean
            Return Me.IsNull(Me.tabletblReOrderMedication.DoctorIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDoctorIDNull()
            Me(Me.tabletblReOrderMedication.DoctorIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReOrderDateNull() As Boolean
            Return Me.IsNull(Me.tabletblReOrderMedication.ReOrderDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReOrderDateNull()
            Me(Me.tabletblReOrderMedication.ReOrderDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRefillDateNull() As Boolean
            Return Me.IsNull(Me.tabletblReOrderMedication.RefillDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRefillDateNull()
            Me(Me.tabletblReOrderMedication.RefillDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRefillQtyNull() As Boolean
            Return Me.IsNull(Me.tabletblReOrderMedication.RefillQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRefillQtyNull()
            Me(Me.tabletblReOrderMedication.RefillQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMedicationIDNull() As Boolean
            Return Me.IsNull(Me.tabletblReOrderMedication.MedicationIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMedicationIDNull()
            Me(Me.tabletblReOrderMedication.MedicationIDColumn) = Global.System.Convert.DBNull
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblSurgeryRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblSurgeryRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblSurgeryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblSurgeryRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblDoctorPatientRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblDoctorPatientRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblDoctorPatientRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblDoctorPatientRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblDoctorSurgeryRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblDoctorSurgeryRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblDoctorSurgeryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblDoctorSurgeryRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblMedicationRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblMedicationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblMedicationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblMedicationRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblPatientRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblPatientRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblPatientRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblPatientRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblPatientMedicationRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblPatientMedicationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblPatientMedicationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblPatientMedicationRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblPharmacyRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblPharmacyRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblPharmacyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblPharmacyRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblPharmacyMedicationRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblPharmacyMedicationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblPharmacyMedicationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblPharmacyMedicationRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Partial Public Class tblReOrderMedicationRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblReOrderMedicationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblReOrderMedicationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
End Class
