Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsMedicalRecords")>  _
Partial Public Class dsMedicalRecords
    Inherits Global.System.Data.DataSet
    
    Private tabletblDoctor As tblDoctorDataTable
    
    Private tabletblSurgery As tblSurgeryDataTable
    
    Private tabletblDoctorPatient As tblDoctorPatientDataTable
    
    Private tabletblDoctorSurgery As tblDoctorSurgeryDataTable
    
    Private tabletblMedication As tblMedicationDataTable
    
    Private tabletblPatient As tblPatientDataTable
    
    Private tabletblPatientMedication As tblPatientMedicationDataTable
    
    Private tabletblPharmacy As tblPharmacyDataTable
    
    Private tabletblPharmacyMedication As tblPharmacyMedicationDataTable
    
    Private relationFK_tblSurgery_tblDoctorPatient As Global.System.Data.DataRelation
    
    Private relationFK_tblPatient_tblDoctorPatient As Global.System.Data.DataRelation
    
    Private relationFK_tblDoctor_tblDoctorPatient As Global.System.Data.DataRelation
    
    Private relationFK_tblSurgery_tblDoctorSurgery As Global.System.Data.DataRelation
    
    Private relationFK_tblDoctor_tblDoctorSurgery As Global.System.Data.DataRelation
    
    Private relationtblPatient_tblPatientMedication As Global.System.Data.DataRelation
    
    Private relationtblMedication_tblPatientMedication As Global.System.Data.DataRelation
    
    Private relationFK_tblPharmacy_tblPharmacyMedication As Global.System.Data.DataRelation
    
    Private relationFK_tblMedication_tblPharmacyMedication As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property tblDoctor() As tblDoctorDataTable
        Get
            Return Me.tabletblDoctor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property tblSurgery() As tblSurgeryDataTable
        Get
            Return Me.tabletblSurgery
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property tblDoctorPatient() As tblDoctorPatientDataTable
        Get
            Return Me.tabletblDoctorPatient
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property tblDoctorSurgery() As tblDoctorSurgeryDataTable
        Get
            Return Me.tabletblDoctorSurgery
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property tblMedication() As tblMedicationDataTable
        Get
            Return Me.tabletblMedication
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property tblPatient() As tblPatientDataTable
        Get
            Return Me.tabletblPatient
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property tblPatientMedication() As tblPatientMedicationDataTable
        Get
            Return Me.tabletblPatientMedication
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property tblPharmacy() As tblPharmacyDataTable
        Get
            Return Me.tabletblPharmacy
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property tblPharmacyMedication() As tblPharmacyMedicationDataTable
        Get
            Return Me.tabletblPharmacyMedication
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsMedicalRecords = CType(MyBase.Clone,dsMedicalRecords)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("tblDoctor")) Is Nothing) Then
                MyBase.Tables.Add(New tblDoctorDataTable(ds.Tables("tblDoctor")))
            End If
            If (Not (ds.Tables("tblSurgery")) Is Nothing) Then
                MyBase.Tables.Add(New tblSurgeryDataTable(ds.Tables("tblSurgery")))
            End If
            If (Not (ds.Tables("tblDoctorPatient")) Is Nothing) Then
                MyBase.Tables.Add(New tblDoctorPatientDataTable(ds.Tables("tblDoctorPatient")))
            End If
            If (Not (ds.Tables("tblDoctorSurgery")) Is Nothing) Then
                MyBase.Tables.Add(New tblDoctorSurgeryDataTable(ds.Tables("tblDoctorSurgery")))
            End If
            If (Not (ds.Tables("tblMedication")) Is Nothing) Then
                MyBase.Tables.Add(New tblMedicationDataTable(ds.Tables("tblMedication")))
            End If
            If (Not (ds.Tables("tblPatient")) Is Nothing) Then
                MyBase.Tables.Add(New tblPatientDataTable(ds.Tables("tblPatient")))
            End If
            If (Not (ds.Tables("tblPatientMedication")) Is Nothing) Then
                MyBase.Tables.Add(New tblPatientMedicationDataTable(ds.Tables("tblPatientMedication")))
            End If
            If (Not (ds.Tables("tblPharmacy")) Is Nothing) Then
                MyBase.Tables.Add(New tblPharmacyDataTable(ds.Tables("tblPharmacy")))
            End If
            If (Not (ds.Tables("tblPharmacyMedication")) Is Nothing) Then
                MyBase.Tables.Add(New tblPharmacyMedicationDataTable(ds.Tables("tblPharmacyMedication")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletblDoctor = CType(MyBase.Tables("tblDoctor"),tblDoctorDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblDoctor) Is Nothing) Then
                Me.tabletblDoctor.InitVars
            End If
        End If
        Me.tabletblSurgery = CType(MyBase.Tables("tblSurgery"),tblSurgeryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSurgery) Is Nothing) Then
                Me.tabletblSurgery.InitVars
            End If
        End If
        Me.tabletblDoctorPatient = CType(MyBase.Tables("tblDoctorPatient"),tblDoctorPatientDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblDoctorPatient) Is Nothing) Then
                Me.tabletblDoctorPatient.InitVars
            End If
        End If
        Me.tabletblDoctorSurgery = CType(MyBase.Tables("tblDoctorSurgery"),tblDoctorSurgeryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblDoctorSurgery) Is Nothing) Then
                Me.tabletblDoctorSurgery.InitVars
            End If
        End If
        Me.tabletblMedication = CType(MyBase.Tables("tblMedication"),tblMedicationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblMedication) Is Nothing) Then
                Me.tabletblMedication.InitVars
            End If
        End If
        Me.tabletblPatient = CType(MyBase.Tables("tblPatient"),tblPatientDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPatient) Is Nothing) Then
                Me.tabletblPatient.InitVars
            End If
        End If
        Me.tabletblPatientMedication = CType(MyBase.Tables("tblPatientMedication"),tblPatientMedicationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPatientMedication) Is Nothing) Then
                Me.tabletblPatientMedication.InitVars
            End If
        End If
        Me.tabletblPharmacy = CType(MyBase.Tables("tblPharmacy"),tblPharmacyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPharmacy) Is Nothing) Then
                Me.tabletblPharmacy.InitVars
            End If
        End If
        Me.tabletblPharmacyMedication = CType(MyBase.Tables("tblPharmacyMedication"),tblPharmacyMedicationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPharmacyMedication) Is Nothing) Then
                Me.tabletblPharmacyMedication.InitVars
            End If
        End If
        Me.relationFK_tblSurgery_tblDoctorPatient = Me.Relations("FK_tblSurgery_tblDoctorPatient")
        Me.relationFK_tblPatient_tblDoctorPatient = Me.Relations("FK_tblPatient_tblDoctorPatient")
        Me.relationFK_tblDoctor_tblDoctorPatient = Me.Relations("FK_tblDoctor_tblDoctorPatient")
        Me.relationFK_tblSurgery_tblDoctorSurgery = Me.Relations("FK_tblSurgery_tblDoctorSurgery")
        Me.relationFK_tblDoctor_tblDoctorSurgery = Me.Relations("FK_tblDoctor_tblDoctorSurgery")
        Me.relationtblPatient_tblPatientMedication = Me.Relations("tblPatient_tblPatientMedication")
        Me.relationtblMedication_tblPatientMedication = Me.Relations("tblMedication_tblPatientMedication")
        Me.relationFK_tblPharmacy_tblPharmacyMedication = Me.Relations("FK_tblPharmacy_tblPharmacyMedication")
        Me.relationFK_tblMedication_tblPharmacyMedication = Me.Relations("FK_tblMedication_tblPharmacyMedication")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsMedicalRecords"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblDoctor = New tblDoctorDataTable
        MyBase.Tables.Add(Me.tabletblDoctor)
        Me.tabletblSurgery = New tblSurgeryDataTable
        MyBase.Tables.Add(Me.tabletblSurgery)
        Me.tabletblDoctorPatient = New tblDoctorPatientDataTable
        MyBase.Tables.Add(Me.tabletblDoctorPatient)
        Me.tabletblDoctorSurgery = New tblDoctorSurgeryDataTable
        MyBase.Tables.Add(Me.tabletblDoctorSurgery)
        Me.tabletblMedication = New tblMedicationDataTable
        MyBase.Tables.Add(Me.tabletblMedication)
        Me.tabletblPatient = New tblPatientDataTable
        MyBase.Tables.Add(Me.tabletblPatient)
        Me.tabletblPatientMedication = New tblPatientMedicationDataTable
        MyBase.Tables.Add(Me.tabletblPatientMedication)
        Me.tabletblPharmacy = New tblPharmacyDataTable
        MyBase.Tables.Add(Me.tabletblPharmacy)
        Me.tabletblPharmacyMedication = New tblPharmacyMedicationDataTable
        MyBase.Tables.Add(Me.tabletblPharmacyMedication)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblSurgery_tblDoctorPatient", New Global.System.Data.DataColumn() {Me.tabletblSurgery.SurgeryIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblDoctorPatient.SurgeryIDColumn})
        Me.tabletblDoctorPatient.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblPatient_tblDoctorPatient", New Global.System.Data.DataColumn() {Me.tabletblPatient.PatientIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblDoctorPatient.PatientIDColumn})
        Me.tabletblDoctorPatient.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblDoctor_tblDoctorPatient", New Global.System.Data.DataColumn() {Me.tabletblDoctor.DoctorIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblDoctorPatient.DoctorIDColumn})
        Me.tabletblDoctorPatient.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblSurgery_tblDoctorSurgery", New Global.System.Data.DataColumn() {Me.tabletblSurgery.SurgeryIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblDoctorSurgery.SurgeryIDColumn})
        Me.tabletblDoctorSurgery.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblDoctor_tblDoctorSurgery", New Global.System.Data.DataColumn() {Me.tabletblDoctor.DoctorIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblDoctorSurgery.DoctorIDColumn})
        Me.tabletblDoctorSurgery.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("tblPatient_tblPatientMedication", New Global.System.Data.DataColumn() {Me.tabletblPatient.PatientIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPatientMedication.PatientIDColumn})
        Me.tabletblPatientMedication.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("tblMedication_tblPatientMedication", New Global.System.Data.DataColumn() {Me.tabletblMedication.MedicationIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPatientMedication.MedicationIDColumn})
        Me.tabletblPatientMedication.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblPharmacy_tblPharmacyMedication", New Global.System.Data.DataColumn() {Me.tabletblPharmacy.PharmacyIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPharmacyMedication.PharmacyIDColumn})
        Me.tabletblPharmacyMedication.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblMedication_tblPharmacyMedication", New Global.System.Data.DataColumn() {Me.tabletblMedication.MedicationIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPharmacyMedication.MedicationIDColumn})
        Me.tabletblPharmacyMedication.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_tblSurgery_tblDoctorPatient = New Global.System.Data.DataRelation("FK_tblSurgery_tblDoctorPatient", New Global.System.Data.DataColumn() {Me.tabletblSurgery.SurgeryIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblDoctorPatient.SurgeryIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblSurgery_tblDoctorPatient)
        Me.relationFK_tblPatient_tblDoctorPatient = New Global.System.Data.DataRelation("FK_tblPatient_tblDoctorPatient", New Global.System.Data.DataColumn() {Me.tabletblPatient.PatientIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblDoctorPatient.PatientIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblPatient_tblDoctorPatient)
        Me.relationFK_tblDoctor_tblDoctorPatient = New Global.System.Data.DataRelation("FK_tblDoctor_tblDoctorPatient", New Global.System.Data.DataColumn() {Me.tabletblDoctor.DoctorIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblDoctorPatient.DoctorIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblDoctor_tblDoctorPatient)
        Me.relationFK_tblSurgery_tblDoctorSurgery = New Global.System.Data.DataRelation("FK_tblSurgery_tblDoctorSurgery", New Global.System.Data.DataColumn() {Me.tabletblSurgery.SurgeryIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblDoctorSurgery.SurgeryIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblSurgery_tblDoctorSurgery)
        Me.relationFK_tblDoctor_tblDoctorSurgery = New Global.System.Data.DataRelation("FK_tblDoctor_tblDoctorSurgery", New Global.System.Data.DataColumn() {Me.tabletblDoctor.DoctorIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblDoctorSurgery.DoctorIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblDoctor_tblDoctorSurgery)
        Me.relationtblPatient_tblPatientMedication = New Global.System.Data.DataRelation("tblPatient_tblPatientMedication", New Global.System.Data.DataColumn() {Me.tabletblPatient.PatientIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPatientMedication.PatientIDColumn}, false)
        Me.Relations.Add(Me.relationtblPatient_tblPatientMedication)
        Me.relationtblMedication_tblPatientMedication = New Global.System.Data.DataRelation("tblMedication_tblPatientMedication", New Global.System.Data.DataColumn() {Me.tabletblMedication.MedicationIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPatientMedication.MedicationIDColumn}, false)
        Me.Relations.Add(Me.relationtblMedication_tblPatientMedication)
        Me.relationFK_tblPharmacy_tblPharmacyMedication = New Global.System.Data.DataRelation("FK_tblPharmacy_tblPharmacyMedication", New Global.System.Data.DataColumn() {Me.tabletblPharmacy.PharmacyIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPharmacyMedication.PharmacyIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblPharmacy_tblPharmacyMedication)
        Me.relationFK_tblMedication_tblPharmacyMedication = New Global.System.Data.DataRelation("FK_tblMedication_tblPharmacyMedication", New Global.System.Data.DataColumn() {Me.tabletblMedication.MedicationIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPharmacyMedication.MedicationIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblMedication_tblPharmacyMedication)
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
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsMedicalRecords = New dsMedicalRecords
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblDoctorDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDoctorID As Global.System.Data.DataColumn
        
        Private columnDoctorName As Global.System.Data.DataColumn
        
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
        
        Public Event tblDoctorRowChanging As tblDoctorRowChangeEventHandler
        
        Public Event tblDoctorRowChanged As tblDoctorRowChangeEventHandler
        
        Public Event tblDoctorRowDeleting As tblDoctorRowChangeEventHandler
        
        Public Event tblDoctorRowDeleted As tblDoctorRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblDoctorRow
            Get
                Return CType(Me.Rows(index),tblDoctorRow)
            End Get
        End Property
        
    End Class
    
End Class
