Partial Public Class dsMedicalRecords
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblPharmacyDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsMedicalRecords = New dsMedicalRecords()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblPharmacyDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblPharmacyMedicationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPharmacyMedicationID As Global.System.Data.DataColumn
        
        Private columnPharmacyID As Global.System.Data.DataColumn
        
        Private columnMedicationID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblPharmacyMedication"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PharmacyMedicationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPharmacyMedicationID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PharmacyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPharmacyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MedicationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedicationID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblPharmacyMedicationRow
            Get
                Return CType(Me.Rows(index),tblPharmacyMedicationRow)
            End Get
        End Property
        
        Public Event tblPharmacyMedicationRowChanging As tblPharmacyMedicationRowChangeEventHandler
        
        Public Event tblPharmacyMedicationRowChanged As tblPharmacyMedicationRowChangeEventHandler
        
        Public Event tblPharmacyMedicationRowDeleting As tblPharmacyMedicationRowChangeEventHandler
        
        Public Event tblPharmacyMedicationRowDeleted As tblPharmacyMedicationRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblPharmacyMedicationRow(ByVal row As tblPharmacyMedicationRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblPharmacyMedicationRow(ByVal parenttblPharmacyRowByFK_tblPharmacy_tblPharmacyMedication As tblPharmacyRow, ByVal parenttblMedicationRowByFK_tblMedication_tblPharmacyMedication As tblMedicationRow) As tblPharmacyMedicationRow
            Dim rowtblPharmacyMedicationRow As tblPharmacyMedicationRow = CType(Me.NewRow,tblPharmacyMedicationRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing}
            If (Not (parenttblPharmacyRowByFK_tblPharmacy_tblPharmacyMedication) Is Nothing) Then
                columnValuesArray(1) = parenttblPharmacyRowByFK_tblPharmacy_tblPharmacyMedication(0)
            End If
            If (Not (parenttblMedicationRowByFK_tblMedication_tblPharmacyMedication) Is Nothing) Then
                columnValuesArray(2) = parenttblMedicationRowByFK_tblMedication_tblPharmacyMedication(0)
            End If
            rowtblPharmacyMedicationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblPharmacyMedicationRow)
            Return rowtblPharmacyMedicationRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPharmacyMedicationID(ByVal PharmacyMedicationID As Integer) As tblPharmacyMedicationRow
            Return CType(Me.Rows.Find(New Object() {PharmacyMedicationID}),tblPharmacyMedicationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblPharmacyMedicationDataTable = CType(MyBase.Clone,tblPharmacyMedicationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblPharmacyMedicationDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPharmacyMedicationID = MyBase.Columns("PharmacyMedicationID")
            Me.columnPharmacyID = MyBase.Columns("PharmacyID")
            Me.columnMedicationID = MyBase.Columns("MedicationID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPharmacyMedicationID = New Global.System.Data.DataColumn("PharmacyMedicationID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPharmacyMedicationID)
            Me.columnPharmacyID = New Global.System.Data.DataColumn("PharmacyID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPharmacyID)
            Me.columnMedicationID = New Global.System.Data.DataColumn("MedicationID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedicationID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPharmacyMedicationID}, true))
            Me.columnPharmacyMedicationID.AutoIncrement = true
            Me.columnPharmacyMedicationID.AllowDBNull = false
            Me.columnPharmacyMedicationID.ReadOnly = true
            Me.columnPharmacyMedicationID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblPharmacyMedicationRow() As tblPharmacyMedicationRow
            Return CType(Me.NewRow,tblPharmacyMedicationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblPharmacyMedicationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblPharmacyMedicationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblPharmacyMedicationRowChangedEvent) Is Nothing) Then
                RaiseEvent tblPharmacyMedicationRowChanged(Me, New tblPharmacyMedicationRowChangeEvent(CType(e.Row,tblPharmacyMedicationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblPharmacyMedicationRowChangingEvent) Is Nothing) Then
                RaiseEvent tblPharmacyMedicationRowChanging(Me, New tblPharmacyMedicationRowChangeEvent(CType(e.Row,tblPharmacyMedicationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblPharmacyMedicationRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblPharmacyMedicationRowDeleted(Me, New tblPharmacyMedicationRowChangeEvent(CType(e.Row,tblPharmacyMedicationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblPharmacyMedicationRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblPharmacyMedicationRowDeleting(Me, New tblPharmacyMedicationRowChangeEvent(CType(e.Row,tblPharmacyMedicationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblPharmacyMedicationRow(ByVal row As tblPharmacyMedicationRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsMedicalRecords = New dsMedicalRecords()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblPharmacyMedicationDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblReOrderMedicationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnReorderID As Global.System.Data.DataColumn
        
        Private columnPatientID As Global.System.Data.DataColumn
        
        Private columnSurgeryID As Global.System.Data.DataColumn
        
        Private columnPharmacyID As Global.System.Data.DataColumn
        
        Private columnDoctorID As Global.System.Data.DataColumn
        
        Private columnReOrderDate As Global.System.Data.DataColumn
        
        Private columnRefillDate As Global.System.Data.DataColumn
        
        Private columnRefillQty As Global.System.Data.DataColumn
        
        Private columnMedicationID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblReOrderMedication"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReorderIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReorderID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PatientIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatientID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SurgeryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSurgeryID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PharmacyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPharmacyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DoctorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoctorID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReOrderDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReOrderDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RefillDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefillDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RefillQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefillQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MedicationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedicationID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblReOrderMedicationRow
            Get
                Return CType(Me.Rows(index),tblReOrderMedicationRow)
            End Get
        End Property
        
        Public Event tblReOrderMedicationRowChanging As tblReOrderMedicationRowChangeEventHandler
        
        Public Event tblReOrderMedicationRowChanged As tblReOrderMedicationRowChangeEventHandler
        
        Public Event tblReOrderMedicationRowDeleting As tblReOrderMedicationRowChangeEventHandler
        
        Public Event tblReOrderMedicationRowDeleted As tblReOrderMedicationRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblReOrderMedicationRow(ByVal row As tblReOrderMedicationRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblReOrderMedicationRow(ByVal parenttblPatientRowByFK_tblPatient_tblReOrderMedication As tblPatientRow, ByVal parenttblSurgeryRowByFK_tblSurgery_tblReOrderMedication As tblSurgeryRow, ByVal parenttblPharmacyRowByFK_tblPharmacy_tblReOrderMedication As tblPharmacyRow, ByVal parenttblDoctorRowByFK_tblDoctor_tblReOrderMedication As tblDoctorRow, ByVal ReOrderDate As Date, ByVal RefillDate As Date, ByVal RefillQty As Integer, ByVal parenttblMedicationRowByFK_tblMedication_tblReOrderMedication As tblMedicationRow) As tblReOrderMedicationRow
            Dim rowtblReOrderMedicationRow As tblReOrderMedicationRow = CType(Me.NewRow,tblReOrderMedicationRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Nothing, Nothing, ReOrderDate, RefillDate, RefillQty, Nothing}
            If (Not (parenttblPatientRowByFK_tblPatient_tblReOrderMedication) Is Nothing) Then
                columnValuesArray(1) = parenttblPatientRowByFK_tblPatient_tblReOrderMedication(0)
            End If
            If (Not (parenttblSurgeryRowByFK_tblSurgery_tblReOrderMedication) Is Nothing) Then
                columnValuesArray(2) = parenttblSurgeryRowByFK_tblSurgery_tblReOrderMedication(0)
            End If
            If (Not (parenttblPharmacyRowByFK_tblPharmacy_tblReOrderMedication) Is Nothing) Then
                columnValuesArray(3) = parenttblPharmacyRowByFK_tblPharmacy_tblReOrderMedication(0)
            End If
            If (Not (parenttblDoctorRowByFK_tblDoctor_tblReOrderMedication) Is Nothing) Then
                columnValuesArray(4) = parenttblDoctorRowByFK_tblDoctor_tblReOrderMedication(0)
            End If
            If (Not (parenttblMedicationRowByFK_tblMedication_tblReOrderMedication) Is Nothing) Then
                columnValuesArray(8) = parenttblMedicationRowByFK_tblMedication_tblReOrderMedication(0)
            End If
            rowtblReOrderMedicationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblReOrderMedicationRow)
            Return rowtblReOrderMedicationRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByReorderID(ByVal ReorderID As Integer) As tblReOrderMedicationRow
            Return CType(Me.Rows.Find(New Object() {ReorderID}),tblReOrderMedicationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblReOrderMedicationDataTable = CType(MyBase.Clone,tblReOrderMedicationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblReOrderMedicationDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnReorderID = MyBase.Columns("ReorderID")
            Me.columnPatientID = MyBase.Columns("PatientID")
            Me.columnSurgeryID = MyBase.Columns("SurgeryID")
            Me.columnPharmacyID = MyBase.Columns("PharmacyID")
            Me.columnDoctorID = MyBase.Columns("DoctorID")
            Me.columnReOrderDate = MyBase.Columns("ReOrderDate")
            Me.columnRefillDate = MyBase.Columns("RefillDate")
            Me.columnRefillQty = MyBase.Columns("RefillQty")
            Me.columnMedicationID = MyBase.Columns("MedicationID")
        End Sub
        
    End Class
    
End Class
