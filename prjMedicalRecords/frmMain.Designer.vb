<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Private mnuMain As System.Windows.Forms.MainMenu

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.mnuMain = New System.Windows.Forms.MainMenu
        Me.mnuView = New System.Windows.Forms.MenuItem
        Me.mnuAdd = New System.Windows.Forms.MenuItem
        Me.tabMain = New System.Windows.Forms.TabControl
        Me.DsMedicalRecords = New prjMedicalRecords.dsMedicalRecords
        Me.tabPatients = New System.Windows.Forms.TabPage
        Me.lstPatient = New System.Windows.Forms.ListBox
        Me.TblPatientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblPatientTableAdapter = New prjMedicalRecords.dsMedicalRecordsTableAdapters.tblPatientTableAdapter
        Me.tabDoctors = New System.Windows.Forms.TabPage
        Me.lstDoctor = New System.Windows.Forms.ListBox
        Me.TblDoctorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblDoctorTableAdapter = New prjMedicalRecords.dsMedicalRecordsTableAdapters.tblDoctorTableAdapter
        Me.tabSurgeries = New System.Windows.Forms.TabPage
        Me.lstSurgery = New System.Windows.Forms.ListBox
        Me.TblSurgeryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblSurgeryTableAdapter = New prjMedicalRecords.dsMedicalRecordsTableAdapters.tblSurgeryTableAdapter
        Me.tabPharmacies = New System.Windows.Forms.TabPage
        Me.lstPharmacy = New System.Windows.Forms.ListBox
        Me.TblPharmacyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblPharmacyTableAdapter = New prjMedicalRecords.dsMedicalRecordsTableAdapters.tblPharmacyTableAdapter
        Me.tabMedications = New System.Windows.Forms.TabPage
        Me.lstMedication = New System.Windows.Forms.ListBox
        Me.TblMedicationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblMedicationTableAdapter = New prjMedicalRecords.dsMedicalRecordsTableAdapters.tblMedicationTableAdapter
        Me.tabMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnuMain
        '
        Me.mnuMain.MenuItems.Add(Me.mnuView)
        Me.mnuMain.MenuItems.Add(Me.mnuAdd)
        '
        'mnuView
        '
        Me.mnuView.Text = "View"
        '
        'mnuAdd
        '
        Me.mnuAdd.Text = "Add"
        '
        'DsMedicalRecords
        '
        Me.DsMedicalRecords.DataSetName = "dsMedicalRecords"
        Me.DsMedicalRecords.Prefix = ""
        Me.DsMedicalRecords.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tabMain
        Me.tabMain.Controls.Add(Me.tabPatients)
        Me.tabMain.Controls.Add(Me.tabDoctors)
        Me.tabMain.Controls.Add(Me.tabSurgeries)
        Me.tabMain.Controls.Add(Me.tabPharmacies)
        Me.tabMain.Controls.Add(Me.tabMedications)
        Me.tabMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabMain.Location = New System.Drawing.Point(0, 0)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.SelectedIndex = 0
        Me.tabMain.Size = New System.Drawing.Size(240, 268)
        '
        'tabPatients
        '
        Me.tabPatients.Controls.Add(Me.lstPatient)
        Me.tabPatients.Name = "tabPatients"
        Me.tabPatients.Text = "Patients"
        '
        'lstPatient
        '
        Me.lstPatient.DataSource = Me.TblPatientBindingSource
        Me.lstPatient.DisplayMember = "PatientSurname"
        Me.lstPatient.FormattingEnabled = True
        Me.lstPatient.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstPatient.Name = "lstPatient"
        '
        'TblPatientBindingSource
        '
        Me.TblPatientBindingSource.DataMember = "tblPatient"
        Me.TblPatientBindingSource.DataSource = Me.DsMedicalRecords
        '
        'TblPatientTableAdapter
        '
        Me.TblPatientTableAdapter.ClearBeforeFill = True
        '
        'tabDoctors
        '
        Me.tabDoctors.Controls.Add(Me.lstDoctor)
        Me.tabDoctors.Name = "tabDoctors"
        Me.tabDoctors.Text = "Doctors"
        '
        'lstDoctor
        '
        Me.lstDoctor.DataSource = Me.TblDoctorBindingSource
        Me.lstDoctor.DisplayMember = "DoctorName"
        Me.lstDoctor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstDoctor.Name = "lstDoctor"
        '
        'TblDoctorBindingSource
        '
        Me.TblDoctorBindingSource.DataMember = "tblDoctor"
        Me.TblDoctorBindingSource.DataSource = Me.DsMedicalRecords
        '
        'TblDoctorTableAdapter
        '
        Me.TblDoctorTableAdapter.ClearBeforeFill = True
        '
        'tabSurgeries
        '
        Me.tabSurgeries.Controls.Add(Me.lstSurgery)
        Me.tabSurgeries.Name = "tabSurgeries"
        Me.tabSurgeries.Text = "Surgeries"
        '
        'lstSurgery
        '
        Me.lstSurgery.DataSource = Me.TblSurgeryBindingSource
        Me.lstSurgery.DisplayMember = "SurgeryName"
        Me.lstSurgery.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstSurgery.Name = "lstSurgery"
        '
        'TblSurgeryBindingSource
        '
        Me.TblSurgeryBindingSource.DataMember = "tblSurgery"
        Me.TblSurgeryBindingSource.DataSource = Me.DsMedicalRecords
        '
        'TblSurgeryTableAdapter
        '
        Me.TblSurgeryTableAdapter.ClearBeforeFill = True
        '
        'tabPharmacies
        '
        Me.tabPharmacies.Controls.Add(Me.lstPharmacy)
        Me.tabPharmacies.Name = "tabPharmacies"
        Me.tabPharmacies.Text = "Pharmacies"
        '
        'lstPharmacy
        '
        Me.lstPharmacy.DataSource = Me.TblPharmacyBindingSource
        Me.lstPharmacy.DisplayMember = "PharmacyName"
        Me.lstPharmacy.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstPharmacy.Name = "lstPharmacy"
        '
        'TblPharmacyBindingSource
        '
        Me.TblPharmacyBindingSource.DataMember = "tblPharmacy"
        Me.TblPharmacyBindingSource.DataSource = Me.DsMedicalRecords
        '
        'TblPharmacyTableAdapter
        '
        Me.TblPharmacyTableAdapter.ClearBeforeFill = True
        '
        'tabMedications
        '
        Me.tabMedications.Controls.Add(Me.lstMedication)
        Me.tabMedications.Name = "tabMedications"
        Me.tabMedications.Text = "Medications"
        '
        'lstMedication
        '
        Me.lstMedication.DataSource = Me.TblMedicationBindingSource
        Me.lstMedication.DisplayMember = "MedicationTitle"
        Me.lstMedication.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstMedication.Name = "lstMedication"
        '
        'TblMedicationBindingSource
        '
        Me.TblMedicationBindingSource.DataMember = "tblMedication"
        Me.TblMedicationBindingSource.DataSource = Me.DsMedicalRecords
        '
        'TblMedicationTableAdapter
        '
        Me.TblMedicationTableAdapter.ClearBeforeFill = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.tabMain)
        Me.Menu = Me.mnuMain
        Me.Name = "frmMain"
        Me.Text = "Medical Records"
        Me.tabMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents mnuView As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAdd As System.Windows.Forms.MenuItem
    Friend WithEvents tabMain As System.Windows.Forms.TabControl
    Friend WithEvents DsMedicalRecords As prjMedicalRecords.dsMedicalRecords
    Friend WithEvents tabPatients As System.Windows.Forms.TabPage
    Friend WithEvents lstPatient As System.Windows.Forms.ListBox
    Friend WithEvents TblPatientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblPatientTableAdapter As prjMedicalRecords.dsMedicalRecordsTableAdapters.tblPatientTableAdapter
    Friend WithEvents tabDoctors As System.Windows.Forms.TabPage
    Friend WithEvents lstDoctor As System.Windows.Forms.ListBox
    Friend WithEvents TblDoctorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblDoctorTableAdapter As prjMedicalRecords.dsMedicalRecordsTableAdapters.tblDoctorTableAdapter
    Friend WithEvents tabSurgeries As System.Windows.Forms.TabPage
    Friend WithEvents lstSurgery As System.Windows.Forms.ListBox
    Friend WithEvents TblSurgeryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblSurgeryTableAdapter As prjMedicalRecords.dsMedicalRecordsTableAdapters.tblSurgeryTableAdapter
    Friend WithEvents tabPharmacies As System.Windows.Forms.TabPage
    Friend WithEvents lstPharmacy As System.Windows.Forms.ListBox
    Friend WithEvents TblPharmacyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblPharmacyTableAdapter As prjMedicalRecords.dsMedicalRecordsTableAdapters.tblPharmacyTableAdapter
    Friend WithEvents tabMedications As System.Windows.Forms.TabPage
    Friend WithEvents lstMedication As System.Windows.Forms.ListBox
    Friend WithEvents TblMedicationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblMedicationTableAdapter As prjMedicalRecords.dsMedicalRecordsTableAdapters.tblMedicationTableAdapter
End Class
