Option Strict Off
Option Explicit On

Partial Public Class dsMedicalRecords
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsMedicalRecords"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblDoctor = New tblDoctorDataTable()
        MyBase.Tables.Add(Me.tabletblDoctor)
        Me.tabletblSurgery = New tblSurgeryDataTable()
        MyBase.Tables.Add(Me.tabletblSurgery)
        Me.tabletblDoctorPatient = New tblDoctorPatientDataTable()
        MyBase.Tables.Add(Me.tabletblDoctorPatient)
        Me.tabletblDoctorSurgery = New tblDoctorSurgeryDataTable()
        MyBase.Tables.Add(Me.tabletblDoctorSurgery)
        Me.tabletblMedication = New tblMedicationDataTable()
        MyBase.Tables.Add(Me.tabletblMedication)
        Me.tabletblPatient = New tblPatientDataTable()
        MyBase.Tables.Add(Me.tabletblPatient)
        Me.tabletblPatientMedication = New tblPatientMedicationDataTable()
        MyBase.Tables.Add(Me.tabletblPatientMedication)
        Me.tabletblPharmacy = New tblPharmacyDataTable()
        MyBase.Tables.Add(Me.tabletblPharmacy)
        Me.tabletblPharmacyMedication = New tblPharmacyMedicationDataTable()
        MyBase.Tables.Add(Me.tabletblPharmacyMedication)
        Me.tabletblReOrderMedication = New tblReOrderMedicationDataTable()
        MyBase.Tables.Add(Me.tabletblReOrderMedication)
        Dim fkc As System.Data.ForeignKeyConstraint
        fkc = New System.Data.ForeignKeyConstraint("FK_tblDoctor_tblDoctorPatient", New System.Data.DataColumn() {Me.tabletblDoctor.DoctorIDColumn}, New System.Data.DataColumn() {Me.tabletblDoctorPatient.DoctorIDColumn})
        Me.tabletblDoctorPatient.Constraints.Add(fkc)
        fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
        fkc.DeleteRule = System.Data.Rule.Cascade
        fkc.UpdateRule = System.Data.Rule.Cascade
        fkc = New System.Data.ForeignKeyConstraint("FK_tblPatient_tblDoctorPatient", New System.Data.DataColumn() {Me.tabletblPatient.PatientIDColumn}, New System.Data.DataColumn() {Me.tabletblDoctorPatient.PatientIDColumn})
        Me.tabletblDoctorPatient.Constraints.Add(fkc)
        fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
        fkc.DeleteRule = System.Data.Rule.Cascade
        fkc.UpdateRule = System.Data.Rule.Cascade
        fkc = New System.Data.ForeignKeyConstraint("FK_tblSurgery_tblDoctorPatient", New System.Data.DataColumn() {Me.tabletblSurgery.SurgeryIDColumn}, New System.Data.DataColumn() {Me.tabletblDoctorPatient.SurgeryIDColumn})
        Me.tabletblDoctorPatient.Constraints.Add(fkc)
        fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
        fkc.DeleteRule = System.Data.Rule.Cascade
        fkc.UpdateRule = System.Data.Rule.Cascade
        fkc = New System.Data.ForeignKeyConstraint("FK_tblDoctor_tblDoctorSurgery", New System.Data.DataColumn() {Me.tabletblDoctor.DoctorIDColumn}, New System.Data.DataColumn() {Me.tabletblDoctorSurgery.DoctorIDColumn})
        Me.tabletblDoctorSurgery.Constraints.Add(fkc)
        fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
        fkc.DeleteRule = System.Data.Rule.Cascade
        fkc.UpdateRule = System.Data.Rule.Cascade
        fkc = New System.Data.ForeignKeyConstraint("FK_tblSurgery_tblDoctorSurgery", New System.Data.DataColumn() {Me.tabletblSurgery.SurgeryIDColumn}, New System.Data.DataColumn() {Me.tabletblDoctorSurgery.SurgeryIDColumn})
        Me.tabletblDoctorSurgery.Constraints.Add(fkc)
        fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
        fkc.DeleteRule = System.Data.Rule.Cascade
        fkc.UpdateRule = System.Data.Rule.Cascade
        fkc = New System.Data.ForeignKeyConstraint("tblMedication_tblPatientMedication", New System.Data.DataColumn() {Me.tabletblMedication.MedicationIDColumn}, New System.Data.DataColumn() {Me.tabletblPatientMedication.MedicationIDColumn})
        Me.tabletblPatientMedication.Constraints.Add(fkc)
        fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
        fkc.DeleteRule = System.Data.Rule.None
        fkc.UpdateRule = System.Data.Rule.None
        fkc = New System.Data.ForeignKeyConstraint("tblPatient_tblPatientMedication", New System.Data.DataColumn() {Me.tabletblPatient.PatientIDColumn}, New System.Data.DataColumn() {Me.tabletblPatientMedication.PatientIDColumn})
        Me.tabletblPatientMedication.Constraints.Add(fkc)
        fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
        fkc.DeleteRule = System.Data.Rule.None
        fkc.UpdateRule = System.Data.Rule.None
        fkc = New System.Data.ForeignKeyConstraint("FK_tblMedication_tblPharmacyMedication", New System.Data.DataColumn() {Me.tabletblMedication.MedicationIDColumn}, New System.Data.DataColumn() {Me.tabletblPharmacyMedication.MedicationIDColumn})
        Me.tabletblPharmacyMedication.Constraints.Add(fkc)
        fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
        fkc.DeleteRule = System.Data.Rule.Cascade
        fkc.UpdateRule = System.Data.Rule.Cascade
        fkc = New System.Data.ForeignKeyConstraint("FK_tblPharmacy_tblPharmacyMedication", New System.Data.DataColumn() {Me.tabletblPharmacy.PharmacyIDColumn}, New System.Data.DataColumn() {Me.tabletblPharmacyMedication.PharmacyIDColumn})
        Me.tabletblPharmacyMedication.Constraints.Add(fkc)
        fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
        fkc.DeleteRule = System.Data.Rule.Cascade
        fkc.UpdateRule = System.Data.Rule.Cascade
        fkc = New System.Data.ForeignKeyConstraint("FK_tblPharmacy_tblReOrderMedication", New System.Data.DataColumn() {Me.tabletblPharmacy.PharmacyIDColumn}, New System.Data.DataColumn() {Me.tabletblReOrderMedication.PharmacyIDColumn})
        Me.tabletblReOrderMedication.Constraints.Add(fkc)
        fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
        fkc.DeleteRule = System.Data.Rule.Cascade
        fkc.UpdateRule = System.Data.Rule.Cascade
        fkc = New System.Data.ForeignKeyConstraint("FK_tblPatient_tblReOrderMedication", New System.Data.DataColumn() {Me.tabletblPatient.PatientIDColumn}, New System.Data.DataColumn() {Me.tabletblReOrderMedication.PatientIDColumn})
        Me.tabletblReOrderMedication.Constraints.Add(fkc)
        fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
        fkc.DeleteRule = System.Data.Rule.Cascade
        fkc.UpdateRule = System.Data.Rule.Cascade
        fkc = New System.Data.ForeignKeyConstraint("FK_tblMedication_tblReOrderMedication", New System.Data.DataColumn() {Me.tabletblMedication.MedicationIDColumn}, New System.Data.DataColumn() {Me.tabletblReOrderMedication.MedicationIDColumn})
        Me.tabletblReOrderMedication.Constraints.Add(fkc)
        fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
        fkc.DeleteRule = System.Data.Rule.Cascade
        fkc.UpdateRule = System.Data.Rule.Cascade
        fkc = New System.Data.ForeignKeyConstraint("FK_tblSurgery_tblReOrderMedication", New System.Data.DataColumn() {Me.tabletblSurgery.SurgeryIDColumn}, New System.Data.DataColumn() {Me.tabletblReOrderMedication.SurgeryIDColumn})
        Me.tabletblReOrderMedication.Constraints.Add(fkc)
        fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
        fkc.DeleteRule = System.Data.Rule.Cascade
        fkc.UpdateRule = System.Data.Rule.Cascade
        fkc = New System.Data.ForeignKeyConstraint("FK_tblDoctor_tblReOrderMedication", New System.Data.DataColumn() {Me.tabletblDoctor.DoctorIDColumn}, New System.Data.DataColumn() {Me.tabletblReOrderMedication.DoctorIDColumn})
        Me.tabletblReOrderMedication.Constraints.Add(fkc)
        fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
        fkc.DeleteRule = System.Data.Rule.Cascade
        fkc.UpdateRule = System.Data.Rule.Cascade
        Me.relationFK_tblDoctor_tblDoctorPatient = New System.Data.DataRelation("FK_tblDoctor_tblDoctorPatient", New System.Data.DataColumn() {Me.tabletblDoctor.DoctorIDColumn}, New System.Data.DataColumn() {Me.tabletblDoctorPatient.DoctorIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblDoctor_tblDoctorPatient)
        Me.relationFK_tblPatient_tblDoctorPatient = New System.Data.DataRelation("FK_tblPatient_tblDoctorPatient", New System.Data.DataColumn() {Me.tabletblPatient.PatientIDColumn}, New System.Data.DataColumn() {Me.tabletblDoctorPatient.PatientIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblPatient_tblDoctorPatient)
        Me.relationFK_tblSurgery_tblDoctorPatient = New System.Data.DataRelation("FK_tblSurgery_tblDoctorPatient", New System.Data.DataColumn() {Me.tabletblSurgery.SurgeryIDColumn}, New System.Data.DataColumn() {Me.tabletblDoctorPatient.SurgeryIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblSurgery_tblDoctorPatient)
        Me.relationFK_tblDoctor_tblDoctorSurgery = New System.Data.DataRelation("FK_tblDoctor_tblDoctorSurgery", New System.Data.DataColumn() {Me.tabletblDoctor.DoctorIDColumn}, New System.Data.DataColumn() {Me.tabletblDoctorSurgery.DoctorIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblDoctor_tblDoctorSurgery)
        Me.relationFK_tblSurgery_tblDoctorSurgery = New System.Data.DataRelation("FK_tblSurgery_tblDoctorSurgery", New System.Data.DataColumn() {Me.tabletblSurgery.SurgeryIDColumn}, New System.Data.DataColumn() {Me.tabletblDoctorSurgery.SurgeryIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblSurgery_tblDoctorSurgery)
        Me.relationtblMedication_tblPatientMedication = New System.Data.DataRelation("tblMedication_tblPatientMedication", New System.Data.DataColumn() {Me.tabletblMedication.MedicationIDColumn}, New System.Data.DataColumn() {Me.tabletblPatientMedication.MedicationIDColumn}, false)
        Me.Relations.Add(Me.relationtblMedication_tblPatientMedication)
        Me.relationtblPatient_tblPatientMedication = New System.Data.DataRelation("tblPatient_tblPatientMedication", New System.Data.DataColumn() {Me.tabletblPatient.PatientIDColumn}, New System.Data.DataColumn() {Me.tabletblPatientMedication.PatientIDColumn}, false)
        Me.Relations.Add(Me.relationtblPatient_tblPatientMedication)
        Me.relationFK_tblMedication_tblPharmacyMedication = New System.Data.DataRelation("FK_tblMedication_tblPharmacyMedication", New System.Data.DataColumn() {Me.tabletblMedication.MedicationIDColumn}, New System.Data.DataColumn() {Me.tabletblPharmacyMedication.MedicationIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblMedication_tblPharmacyMedication)
        Me.relationFK_tblPharmacy_tblPharmacyMedication = New System.Data.DataRelation("FK_tblPharmacy_tblPharmacyMedication", New System.Data.DataColumn() {Me.tabletblPharmacy.PharmacyIDColumn}, New System.Data.DataColumn() {Me.tabletblPharmacyMedication.PharmacyIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblPharmacy_tblPharmacyMedication)
        Me.relationFK_tblPharmacy_tblReOrderMedication = New System.Data.DataRelation("FK_tblPharmacy_tblReOrderMedication", New System.Data.DataColumn() {Me.tabletblPharmacy.PharmacyIDColumn}, New System.Data.DataColumn() {Me.tabletblReOrderMedication.PharmacyIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblPharmacy_tblReOrderMedication)
        Me.relationFK_tblPatient_tblReOrderMedication = New System.Data.DataRelation("FK_tblPatient_tblReOrderMedication", New System.Data.DataColumn() {Me.tabletblPatient.PatientIDColumn}, New System.Data.DataColumn() {Me.tabletblReOrderMedication.PatientIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblPatient_tblReOrderMedication)
        Me.relationFK_tblMedication_tblReOrderMedication = New System.Data.DataRelation("FK_tblMedication_tblReOrderMedication", New System.Data.DataColumn() {Me.tabletblMedication.MedicationIDColumn}, New System.Data.DataColumn() {Me.tabletblReOrderMedication.MedicationIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblMedication_tblReOrderMedication)
        Me.relationFK_tblSurgery_tblReOrderMedication = New System.Data.DataRelation("FK_tblSurgery_tblReOrderMedication", New System.Data.DataColumn() {Me.tabletblSurgery.SurgeryIDColumn}, New System.Data.DataColumn() {Me.tabletblReOrderMedication.SurgeryIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblSurgery_tblReOrderMedication)
        Me.relationFK_tblDoctor_tblReOrderMedication = New System.Data.DataRelation("FK_tblDoctor_tblReOrderMedication", New System.Data.DataColumn() {Me.tabletblDoctor.DoctorIDColumn}, New System.Data.DataColumn() {Me.tabletblReOrderMedication.DoctorIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblDoctor_tblReOrderMedication)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblDoctor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblSurgery() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblDoctorPatient() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblDoctorSurgery() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblMedication() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblPatient() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblPatientMedication() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblPharmacy() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblPharmacyMedication() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblReOrderMedication() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsMedicalRecords = New dsMedicalRecords()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblDoctorDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDoctorID As Global.System.Data.DataColumn
        
        Private columnDoctorName As Global.System.Data.DataColumn
        
        Private columnDoctorTypeID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblDoctor"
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
        Public ReadOnly Property DoctorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoctorID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DoctorNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoctorName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DoctorTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoctorTypeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As tblDoctorRow
            Get
                Return CType(Me.Rows(index),tblDoctorRow)
            End Get
        End Property
        
        Public Event tblDoctorRowChanging As tblDoctorRowChangeEventHandler
        
        Public Event tblDoctorRowChanged As tblDoctorRowChangeEventHandler
        
        Public Event tblDoctorRowDeleting As tblDoctorRowChangeEventHandler
        
        Public Event tblDoctorRowDeleted As tblDoctorRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblDoctorRow(ByVal row As tblDoctorRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblDoctorRow(ByVal DoctorName As String, ByVal DoctorTypeID As Integer) As tblDoctorRow
            Dim rowtblDoctorRow As tblDoctorRow = CType(Me.NewRow,tblDoctorRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, DoctorName, DoctorTypeID}
            rowtblDoctorRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblDoctorRow)
            Return rowtblDoctorRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByDoctorID(ByVal DoctorID As Integer) As tblDoctorRow
            Return CType(Me.Rows.Find(New Object() {DoctorID}),tblDoctorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblDoctorDataTable = CType(MyBase.Clone,tblDoctorDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblDoctorDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDoctorID = MyBase.Columns("DoctorID")
            Me.columnDoctorName = MyBase.Columns("DoctorName")
            Me.columnDoctorTypeID = MyBase.Columns("DoctorTypeID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDoctorID = New Global.System.Data.DataColumn("DoctorID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoctorID)
            Me.columnDoctorName = New Global.System.Data.DataColumn("DoctorName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoctorName)
            Me.columnDoctorTypeID = New Global.System.Data.DataColumn("DoctorTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoctorTypeID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDoctorID}, true))
            Me.columnDoctorID.AutoIncrement = true
            Me.columnDoctorID.AllowDBNull = false
            Me.columnDoctorID.ReadOnly = true
            Me.columnDoctorID.Unique = true
            Me.columnDoctorName.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblDoctorRow() As tblDoctorRow
            Return CType(Me.NewRow,tblDoctorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblDoctorRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblDoctorRow)
        End Function
        
    End Class
    
End Class
