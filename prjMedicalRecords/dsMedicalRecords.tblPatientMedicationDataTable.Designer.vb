Partial Public Class dsMedicalRecords
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblPatientMedicationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public ReadOnly Property PatientMedicationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatientMedicationID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PatientIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatientID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MedicationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedicationID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InitialStockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInitialStock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DailyQuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDailyQuantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblPatientMedicationRow
            Get
                Return CType(Me.Rows(index),tblPatientMedicationRow)
            End Get
        End Property
        
        Public Event tblPatientMedicationRowChanging As tblPatientMedicationRowChangeEventHandler
        
        Public Event tblPatientMedicationRowChanged As tblPatientMedicationRowChangeEventHandler
        
        Public Event tblPatientMedicationRowDeleting As tblPatientMedicationRowChangeEventHandler
        
        Public Event tblPatientMedicationRowDeleted As tblPatientMedicationRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblPatientMedicationRow(ByVal row As tblPatientMedicationRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblPatientMedicationRow(ByVal parenttblPatientRowBytblPatient_tblPatientMedication As tblPatientRow, ByVal parenttblMedicationRowBytblMedication_tblPatientMedication As tblMedicationRow, ByVal Active As Boolean, ByVal InitialStock As Integer, ByVal DailyQuantity As Integer, ByVal StartDate As Date) As tblPatientMedicationRow
            Dim rowtblPatientMedicationRow As tblPatientMedicationRow = CType(Me.NewRow,tblPatientMedicationRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Active, InitialStock, DailyQuantity, StartDate}
            If (Not (parenttblPatientRowBytblPatient_tblPatientMedication) Is Nothing) Then
                columnValuesArray(1) = parenttblPatientRowBytblPatient_tblPatientMedication(0)
            End If
            If (Not (parenttblMedicationRowBytblMedication_tblPatientMedication) Is Nothing) Then
                columnValuesArray(2) = parenttblMedicationRowBytblMedication_tblPatientMedication(0)
            End If
            rowtblPatientMedicationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblPatientMedicationRow)
            Return rowtblPatientMedicationRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPatientIDMedicationID(ByVal PatientID As Integer, ByVal MedicationID As Integer) As tblPatientMedicationRow
            Return CType(Me.Rows.Find(New Object() {PatientID, MedicationID}),tblPatientMedicationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblPatientMedicationDataTable = CType(MyBase.Clone,tblPatientMedicationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblPatientMedicationDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPatientMedicationID = MyBase.Columns("PatientMedicationID")
            Me.columnPatientID = MyBase.Columns("PatientID")
            Me.columnMedicationID = MyBase.Columns("MedicationID")
            Me.columnActive = MyBase.Columns("Active")
            Me.columnInitialStock = MyBase.Columns("InitialStock")
            Me.columnDailyQuantity = MyBase.Columns("DailyQuantity")
            Me.columnStartDate = MyBase.Columns("StartDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPatientMedicationID = New Global.System.Data.DataColumn("PatientMedicationID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatientMedicationID)
            Me.columnPatientID = New Global.System.Data.DataColumn("PatientID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatientID)
            Me.columnMedicationID = New Global.System.Data.DataColumn("MedicationID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedicationID)
            Me.columnActive = New Global.System.Data.DataColumn("Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive)
            Me.columnInitialStock = New Global.System.Data.DataColumn("InitialStock", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInitialStock)
            Me.columnDailyQuantity = New Global.System.Data.DataColumn("DailyQuantity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDailyQuantity)
            Me.columnStartDate = New Global.System.Data.DataColumn("StartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPatientID, Me.columnMedicationID}, true))
            Me.columnPatientMedicationID.AutoIncrement = true
            Me.columnPatientMedicationID.AllowDBNull = false
            Me.columnPatientMedicationID.ReadOnly = true
            Me.columnPatientID.AllowDBNull = false
            Me.columnMedicationID.AllowDBNull = false
            Me.columnActive.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblPatientMedicationRow() As tblPatientMedicationRow
            Return CType(Me.NewRow,tblPatientMedicationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblPatientMedicationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblPatientMedicationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblPatientMedicationRowChangedEvent) Is Nothing) Then
                RaiseEvent tblPatientMedicationRowChanged(Me, New tblPatientMedicationRowChangeEvent(CType(e.Row,tblPatientMedicationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblPatientMedicationRowChangingEvent) Is Nothing) Then
                RaiseEvent tblPatientMedicationRowChanging(Me, New tblPatientMedicationRowChangeEvent(CType(e.Row,tblPatientMedicationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblPatientMedicationRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblPatientMedicationRowDeleted(Me, New tblPatientMedicationRowChangeEvent(CType(e.Row,tblPatientMedicationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblPatientMedicationRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblPatientMedicationRowDeleting(Me, New tblPatientMedicationRowChangeEvent(CType(e.Row,tblPatientMedicationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblPatientMedicationRow(ByVal row As tblPatientMedicationRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsMedicalRecords = New dsMedicalRecords
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblPatientMedicationDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class tblPharmacyDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPharmacyID As Global.System.Data.DataColumn
        
        Private columnPharmacyName As Global.System.Data.DataColumn
        
        Private columnPharmacyNumber As Global.System.Data.DataColumn
        
        Private columnPharmacyAddress1 As Global.System.Data.DataColumn
        
        Private columnPharmacyAddress2 As Global.System.Data.DataColumn
        
        Private columnPharmacyTown As Global.System.Data.DataColumn
        
        Private columnPharmacyCounty As Global.System.Data.DataColumn
        
        Private columnPharmacyPostCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblPharmacy"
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
        Public ReadOnly Property PharmacyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPharmacyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PharmacyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPharmacyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PharmacyNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPharmacyNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PharmacyAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPharmacyAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PharmacyAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPharmacyAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PharmacyTownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPharmacyTown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PharmacyCountyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPharmacyCounty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PharmacyPostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPharmacyPostCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblPharmacyRow
            Get
                Return CType(Me.Rows(index),tblPharmacyRow)
            End Get
        End Property
        
        Public Event tblPharmacyRowChanging As tblPharmacyRowChangeEventHandler
        
        Public Event tblPharmacyRowChanged As tblPharmacyRowChangeEventHandler
        
        Public Event tblPharmacyRowDeleting As tblPharmacyRowChangeEventHandler
        
        Public Event tblPharmacyRowDeleted As tblPharmacyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblPharmacyRow(ByVal row As tblPharmacyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblPharmacyRow(ByVal PharmacyName As String, ByVal PharmacyNumber As String, ByVal PharmacyAddress1 As String, ByVal PharmacyAddress2 As String, ByVal PharmacyTown As String, ByVal PharmacyCounty As String, ByVal PharmacyPostCode As String) As tblPharmacyRow
            Dim rowtblPharmacyRow As tblPharmacyRow = CType(Me.NewRow,tblPharmacyRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, PharmacyName, PharmacyNumber, PharmacyAddress1, PharmacyAddress2, PharmacyTown, PharmacyCounty, PharmacyPostCode}
            rowtblPharmacyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblPharmacyRow)
            Return rowtblPharmacyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPharmacyID(ByVal PharmacyID As Integer) As tblPharmacyRow
            Return CType(Me.Rows.Find(New Object() {PharmacyID}),tblPharmacyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblPharmacyDataTable = CType(MyBase.Clone,tblPharmacyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblPharmacyDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPharmacyID = MyBase.Columns("PharmacyID")
            Me.columnPharmacyName = MyBase.Columns("PharmacyName")
            Me.columnPharmacyNumber = MyBase.Columns("PharmacyNumber")
            Me.columnPharmacyAddress1 = MyBase.Columns("PharmacyAddress1")
            Me.columnPharmacyAddress2 = MyBase.Columns("PharmacyAddress2")
            Me.columnPharmacyTown = MyBase.Columns("PharmacyTown")
            Me.columnPharmacyCounty = MyBase.Columns("PharmacyCounty")
            Me.columnPharmacyPostCode = MyBase.Columns("PharmacyPostCode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPharmacyID = New Global.System.Data.DataColumn("PharmacyID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPharmacyID)
            Me.columnPharmacyName = New Global.System.Data.DataColumn("PharmacyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPharmacyName)
            Me.columnPharmacyNumber = New Global.System.Data.DataColumn("PharmacyNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPharmacyNumber)
            Me.columnPharmacyAddress1 = New Global.System.Data.DataColumn("PharmacyAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPharmacyAddress1)
            Me.columnPharmacyAddress2 = New Global.System.Data.DataColumn("PharmacyAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPharmacyAddress2)
            Me.columnPharmacyTown = New Global.System.Data.DataColumn("PharmacyTown", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPharmacyTown)
            Me.columnPharmacyCounty = New Global.System.Data.DataColumn("PharmacyCounty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPharmacyCounty)
            Me.columnPharmacyPostCode = New Global.System.Data.DataColumn("PharmacyPostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPharmacyPostCode)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPharmacyID}, true))
            Me.columnPharmacyID.AutoIncrement = true
            Me.columnPharmacyID.AllowDBNull = false
            Me.columnPharmacyID.ReadOnly = true
            Me.columnPharmacyID.Unique = true
            Me.columnPharmacyName.MaxLength = 50
            Me.columnPharmacyNumber.MaxLength = 50
            Me.columnPharmacyAddress1.MaxLength = 100
            Me.columnPharmacyAddress2.MaxLength = 100
            Me.columnPharmacyTown.MaxLength = 100
            Me.columnPharmacyCounty.MaxLength = 100
            Me.columnPharmacyPostCode.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblPharmacyRow() As tblPharmacyRow
            Return CType(Me.NewRow,tblPharmacyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblPharmacyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblPharmacyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblPharmacyRowChangedEvent) Is Nothing) Then
                RaiseEvent tblPharmacyRowChanged(Me, New tblPharmacyRowChangeEvent(CType(e.Row,tblPharmacyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblPharmacyRowChangingEvent) Is Nothing) Then
                RaiseEvent tblPharmacyRowChanging(Me, New tblPharmacyRowChangeEvent(CType(e.Row,tblPharmacyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblPharmacyRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblPharmacyRowDeleted(Me, New tblPharmacyRowChangeEvent(CType(e.Row,tblPharmacyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblPharmacyRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblPharmacyRowDeleting(Me, New tblPharmacyRowChangeEvent(CType(e.Row,tblPharmacyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblPharmacyRow(ByVal row As tblPharmacyRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
