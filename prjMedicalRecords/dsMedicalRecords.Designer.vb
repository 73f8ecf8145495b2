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
    
    Private tabletblReOrderMedication As tblReOrderMedicationDataTable
    
    Private relationFK_tblDoctor_tblDoctorPatient As Global.System.Data.DataRelation
    
    Private relationFK_tblPatient_tblDoctorPatient As Global.System.Data.DataRelation
    
    Private relationFK_tblSurgery_tblDoctorPatient As Global.System.Data.DataRelation
    
    Private relationFK_tblDoctor_tblDoctorSurgery As Global.System.Data.DataRelation
    
    Private relationFK_tblSurgery_tblDoctorSurgery As Global.System.Data.DataRelation
    
    Private relationtblMedication_tblPatientMedication As Global.System.Data.DataRelation
    
    Private relationtblPatient_tblPatientMedication As Global.System.Data.DataRelation
    
    Private relationFK_tblMedication_tblPharmacyMedication As Global.System.Data.DataRelation
    
    Private relationFK_tblPharmacy_tblPharmacyMedication As Global.System.Data.DataRelation
    
    Private relationFK_tblPharmacy_tblReOrderMedication As Global.System.Data.DataRelation
    
    Private relationFK_tblPatient_tblReOrderMedication As Global.System.Data.DataRelation
    
    Private relationFK_tblMedication_tblReOrderMedication As Global.System.Data.DataRelation
    
    Private relationFK_tblSurgery_tblReOrderMedication As Global.System.Data.DataRelation
    
    Private relationFK_tblDoctor_tblReOrderMedication As Global.System.Data.DataRelation
    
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
    Public ReadOnly Property tblReOrderMedication() As tblReOrderMedicationDataTable
        Get
            Return Me.tabletblReOrderMedication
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
            If (Not (ds.Tables("tblReOrderMedication")) Is Nothing) Then
                MyBase.Tables.Add(New tblReOrderMedicationDataTable(ds.Tables("tblReOrderMedication")))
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
        Me.tabletblReOrderMedication = CType(MyBase.Tables("tblReOrderMedication"),tblReOrderMedicationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblReOrderMedication) Is Nothing) Then
                Me.tabletblReOrderMedication.InitVars
            End If
        End If
        Me.relationFK_tblDoctor_tblDoctorPatient = Me.Relations("FK_tblDoctor_tblDoctorPatient")
        Me.relationFK_tblPatient_tblDoctorPatient = Me.Relations("FK_tblPatient_tblDoctorPatient")
        Me.relationFK_tblSurgery_tblDoctorPatient = Me.Relations("FK_tblSurgery_tblDoctorPatient")
        Me.relationFK_tblDoctor_tblDoctorSurgery = Me.Relations("FK_tblDoctor_tblDoctorSurgery")
        Me.relationFK_tblSurgery_tblDoctorSurgery = Me.Relations("FK_tblSurgery_tblDoctorSurgery")
        Me.relationtblMedication_tblPatientMedication = Me.Relations("tblMedication_tblPatientMedication")
        Me.relationtblPatient_tblPatientMedication = Me.Relations("tblPatient_tblPatientMedication")
        Me.relationFK_tblMedication_tblPharmacyMedication = Me.Relations("FK_tblMedication_tblPharmacyMedication")
        Me.relationFK_tblPharmacy_tblPharmacyMedication = Me.Relations("FK_tblPharmacy_tblPharmacyMedication")
        Me.relationFK_tblPharmacy_tblReOrderMedication = Me.Relations("FK_tblPharmacy_tblReOrderMedication")
        Me.relationFK_tblPatient_tblReOrderMedication = Me.Relations("FK_tblPatient_tblReOrderMedication")
        Me.relationFK_tblMedication_tblReOrderMedication = Me.Relations("FK_tblMedication_tblReOrderMedication")
        Me.relationFK_tblSurgery_tblReOrderMedication = Me.Relations("FK_tblSurgery_tblReOrderMedication")
        Me.relationFK_tblDoctor_tblReOrderMedication = Me.Relations("FK_tblDoctor_tblReOrderMedication")
    End Sub
    
End Class
