Partial Public Class dsMedicalRecords
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblReOrderMedicationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnReorderID = New Global.System.Data.DataColumn("ReorderID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReorderID)
            Me.columnPatientID = New Global.System.Data.DataColumn("PatientID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatientID)
            Me.columnSurgeryID = New Global.System.Data.DataColumn("SurgeryID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSurgeryID)
            Me.columnPharmacyID = New Global.System.Data.DataColumn("PharmacyID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPharmacyID)
            Me.columnDoctorID = New Global.System.Data.DataColumn("DoctorID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoctorID)
            Me.columnReOrderDate = New Global.System.Data.DataColumn("ReOrderDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReOrderDate)
            Me.columnRefillDate = New Global.System.Data.DataColumn("RefillDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefillDate)
            Me.columnRefillQty = New Global.System.Data.DataColumn("RefillQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefillQty)
            Me.columnMedicationID = New Global.System.Data.DataColumn("MedicationID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedicationID)
            ' Passing True makes this unique constraint the table's primary key on ReorderID.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnReorderID}, True))
            ' The table generates ReorderID values, starting from the default seed of 0 and
            ' stepping by 1 unless those settings are changed. The other eight columns keep their
            ' defaults and can hold DBNull.
            Me.columnReorderID.AutoIncrement = True
            Me.columnReorderID.AllowDBNull = False
            ' ReadOnly blocks any change to ReorderID once the row is in the table, so a key
            ' cannot be reassigned later.
            Me.columnReorderID.ReadOnly = True
            Me.columnReorderID.Unique = True
        End Sub
        
        ''' <summary>
        ''' This returns a detached row. It is not part of the table until it is added to Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblReOrderMedicationRow() As tblReOrderMedicationRow
            Return CType(Me.NewRow,tblReOrderMedicationRow)
        End Function
        
        ''' <summary>
        ''' This makes NewRow and data loading produce tblReOrderMedicationRow instances. The casts
        ''' in NewtblReOrderMedicationRow and in the event overrides depend on it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblReOrderMedicationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblReOrderMedicationRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so the standard DataTable events fire before the typed one.
        ''' The typed event args are only built when a handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblReOrderMedicationRowChangedEvent) Is Nothing) Then
                RaiseEvent tblReOrderMedicationRowChanged(Me, New tblReOrderMedicationRowChangeEvent(CType(e.Row,tblReOrderMedicationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblReOrderMedicationRowChangingEvent) Is Nothing) Then
                RaiseEvent tblReOrderMedicationRowChanging(Me, New tblReOrderMedicationRowChangeEvent(CType(e.Row,tblReOrderMedicationRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' OnRowDeleted runs after the row is marked deleted, so handlers here cannot read its
        ''' current values. OnRowDeleting runs before that, while they are still readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblReOrderMedicationRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblReOrderMedicationRowDeleted(Me, New tblReOrderMedicationRowChangeEvent(CType(e.Row,tblReOrderMedicationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblReOrderMedicationRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblReOrderMedicationRowDeleting(Me, New tblReOrderMedicationRowChangeEvent(CType(e.Row,tblReOrderMedicationRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted. The
        ''' removal therefore is not kept as a pending delete for a later update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblReOrderMedicationRow(ByVal row As tblReOrderMedicationRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type for this table for typed serialization. It also makes sure
        ''' the dataset's whole schema is in xs, and adds it only when no byte-identical copy is
        ''' already there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new dataset instance is made only to read its namespace and its serializable
            ' schema.
            Dim ds As dsMedicalRecords = New dsMedicalRecords()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard allows any number of elements from the XML Schema namespace,
            ' including none, under lax validation, such as an inline schema.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires one diffgram element, since MinOccurs is 1 and
            ' MaxOccurs keeps its default of 1.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            ' These fixed attributes bind the schema type to this dataset's namespace and to the
            ' typed table name, which has to match the class name.
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblReOrderMedicationDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A byte comparison is only needed when xs already holds a schema for the dataset's
            ' target namespace. Otherwise the schema is simply added below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once into s1. Each candidate schema with the
                    ' same namespace is then written into s2 and compared against it.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate, so it is emptied first. If it were not
                        ' reset, bytes from the previous schema would remain and the lengths would
                        ' never match.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Candidates of a different byte length are skipped without reading, so
                        ' the byte loop only runs for same-length schemas.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams were rewound to byte zero. The loop advances until s1
                            ' is exhausted or a byte pair differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Ending at the end of s1 is treated as a match. The type is returned
                            ' without adding dsSchema, so xs does not receive the same schema
                            ' twice.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both memory streams are closed here, whether a match returned early or an
                    ' exception was raised.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when the namespace was absent or no candidate was judged equal, and
            ' the dataset schema is added to xs.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblDoctorRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The typed table is cached so each accessor can reach its column objects without casting
        ''' Me.Table every time.
        ''' </summary>
        Private tabletblDoctor As tblDoctorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast assumes the row belongs to a tblDoctorDataTable. This holds when the row is
            ' created through that table's row builder.
            Me.tabletblDoctor = CType(Me.Table,tblDoctorDataTable)
        End Sub
        
        ''' <summary>
        ''' This getter has no DBNull guard. A null DoctorID surfaces as an InvalidCastException
        ''' rather than a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DoctorID() As Integer
            Get
                Return CType(Me(Me.tabletblDoctor.DoctorIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblDoctor.DoctorIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading a DBNull name throws StrongTypingException with the cast error as its inner
        ''' exception. Call IsDoctorNameNull first when the value may be missing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DoctorName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblDoctor.DoctorNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DoctorName' in table 'tblDoctor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDoctor.DoctorNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DoctorTypeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblDoctor.DoctorTypeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DoctorTypeID' in table 'tblDoctor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDoctor.DoctorTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDoctorNameNull() As Boolean
            Return Me.IsNull(Me.tabletblDoctor.DoctorNameColumn)
        End Function
        
        ''' <summary>
        ''' Storing DBNull is how the value is cleared. IsDoctorNameNull then returns True until a
        ''' new value is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDoctorNameNull()
            Me(Me.tabletblDoctor.DoctorNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDoctorTypeIDNull() As Boolean
            Return Me.IsNull(Me.tabletblDoctor.DoctorTypeIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDoctorTypeIDNull()
            Me(Me.tabletblDoctor.DoctorTypeIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The relation is looked up by name on every call. If the dataset has no relation with
        ''' that name, the result is an empty array rather than Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblReOrderMedicationRows() As tblReOrderMedicationRow()
            If (Me.Table.ChildRelations("FK_tblDoctor_tblReOrderMedication") Is Nothing) Then
                ' An upper bound of -1 gives a zero-length array, so callers can loop over the
                ' result without a null check.
                Return New tblReOrderMedicationRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblDoctor_tblReOrderMedication")),tblReOrderMedicationRow())
            End If
        End Function
        
        ''' <summary>
        ''' This follows the same rule as GettblReOrderMedicationRows: a missing relation yields an
        ''' empty array.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblDoctorSurgeryRows() As tblDoctorSurgeryRow()
            If (Me.Table.ChildRelations("FK_tblDoctor_tblDoctorSurgery") Is Nothing) Then
                Return New tblDoctorSurgeryRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblDoctor_tblDoctorSurgery")),tblDoctorSurgeryRow())
            End If
        End Function
        
        ''' <summary>
        ''' Patient links for this doctor come through the named relation. A missing relation yields
        ''' an empty array.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblDoctorPatientRows() As tblDoctorPatientRow()
            If (Me.Table.ChildRelations("FK_tblDoctor_tblDoctorPatient") Is Nothing) Then
                Return New tblDoctorPatientRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblDoctor_tblDoctorPatient")),tblDoctorPatientRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblSurgeryRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblSurgery As tblSurgeryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSurgery = CType(Me.Table,tblSurgeryDataTable)
        End Sub
        
        ''' <summary>
        ''' Like DoctorID, this getter has no DBNull guard and fails with InvalidCastException on a
        ''' null value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SurgeryID() As Integer
            Get
                Return CType(Me(Me.tabletblSurgery.SurgeryIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblSurgery.SurgeryIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each of the eight string getters throws StrongTypingException when its column holds
        ''' DBNull. Check the matching Is...Null function first.
        ''' </summary>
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
        
        ''' <summary>
        ''' Each Is/Set pair reads or writes DBNull for one column. Assigning a value through the
        ''' property ends the null state.
        ''' </summary>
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
        
        ''' <summary>
        ''' A missing relation yields an empty array here as well, never Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblReOrderMedicationRows() As tblReOrderMedicationRow()
            If (Me.Table.ChildRelations("FK_tblSurgery_tblReOrderMedication") Is Nothing) Then
                Return New tblReOrderMedicationRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblSurgery_tblReOrderMedication")),tblReOrderMedicationRow())
            End If
        End Function
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblDoctorPatient = CType(Me.Table,tblDoctorPatientDataTable)
        End Sub
        
        ''' <summary>
        ''' DoctorPatientID has no DBNull guard, so a null value fails with InvalidCastException.
        ''' </summary>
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
        
        ''' <summary>
        ''' AppointmentDate and AppointmentTime are both Date columns, so each stores a full date
        ''' and time value.
        ''' </summary>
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
        
        ''' <summary>
        ''' The parent is found through the named relation by matching key values. GetParentRow
        ''' returns Nothing when no doctor row matches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblDoctorRow() As tblDoctorRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblDoctor_tblDoctorPatient")),tblDoctorRow)
            End Get
            Set
                ' SetParentRow copies the parent's key values into this row's foreign key columns
                ' for that relation.
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblDoctor_tblDoctorPatient"))
            End Set
        End Property
        
        ''' <summary>
        ''' The patient parent is reached through its own relation and follows the same rules as the
        ''' doctor parent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblPatientRow() As tblPatientRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblPatient_tblDoctorPatient")),tblPatientRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblPatient_tblDoctorPatient"))
            End Set
        End Property
        
        ''' <summary>
        ''' The surgery parent is found through its relation in the same way. Changing it rewrites
        ''' this row's SurgeryID from the parent's key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSurgeryRow() As tblSurgeryRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblSurgery_tblDoctorPatient")),tblSurgeryRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblSurgery_tblDoctorPatient"))
            End Set
        End Property
        
        ''' <summary>
        ''' Check this before reading DoctorID, because the getter throws StrongTypingException on
        ''' DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDoctorIDNull() As Boolean
            Return Me.IsNull(Me.tabletblDoctorPatient.DoctorIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDoctorIDNull()
            Me(Me.tabletblDoctorPatient.DoctorIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check this before reading PatientID, because that getter throws StrongTypingException on
        ''' DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatientIDNull() As Boolean
            Return Me.IsNull(Me.tabletblDoctorPatient.PatientIDColumn)
        End Function
        
    End Class
    
End Class
