<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReOrderSummary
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
    Private mainMenu1 As System.Windows.Forms.MainMenu

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuClose = New System.Windows.Forms.MenuItem
        Me.mnuCancel = New System.Windows.Forms.MenuItem
        Me.TblMedicationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMedicalRecords = New prjMedicalRecords.dsMedicalRecords
        Me.TblPharmacyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblSurgeryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblDoctorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblPatientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblPatientTableAdapter = New prjMedicalRecords.dsMedicalRecordsTableAdapters.tblPatientTableAdapter
        Me.TblMedicationTableAdapter = New prjMedicalRecords.dsMedicalRecordsTableAdapters.tblMedicationTableAdapter
        Me.TblDoctorTableAdapter = New prjMedicalRecords.dsMedicalRecordsTableAdapters.tblDoctorTableAdapter
        Me.TblPharmacyTableAdapter = New prjMedicalRecords.dsMedicalRecordsTableAdapters.tblPharmacyTableAdapter
        Me.InputPanel1 = New Microsoft.WindowsCE.Forms.InputPanel
        Me.TblSurgeryTableAdapter = New prjMedicalRecords.dsMedicalRecordsTableAdapters.tblSurgeryTableAdapter
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblPatient = New System.Windows.Forms.Label
        Me.dgReOrderSummary = New System.Windows.Forms.DataGrid
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.mnuClose)
        Me.mainMenu1.MenuItems.Add(Me.mnuCancel)
        '
        'mnuClose
        '
        Me.mnuClose.Text = "Close"
        '
        'mnuCancel
        '
        Me.mnuCancel.Text = "Cancel"
        '
        'TblMedicationBindingSource
        '
        Me.TblMedicationBindingSource.DataMember = "tblMedication"
        Me.TblMedicationBindingSource.DataSource = Me.DsMedicalRecords
        '
        'DsMedicalRecords
        '
        Me.DsMedicalRecords.DataSetName = "dsMedicalRecords"
        Me.DsMedicalRecords.Prefix = ""
        Me.DsMedicalRecords.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblPharmacyBindingSource
        '
        Me.TblPharmacyBindingSource.DataMember = "tblPharmacy"
        Me.TblPharmacyBindingSource.DataSource = Me.DsMedicalRecords
        '
        'TblSurgeryBindingSource
        '
        Me.TblSurgeryBindingSource.DataMember = "tblSurgery"
        Me.TblSurgeryBindingSource.DataSource = Me.DsMedicalRecords
        '
        'TblDoctorBindingSource
        '
        Me.TblDoctorBindingSource.DataMember = "tblDoctor"
        Me.TblDoctorBindingSource.DataSource = Me.DsMedicalRecords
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
        'TblMedicationTableAdapter
        '
        Me.TblMedicationTableAdapter.ClearBeforeFill = True
        '
        'TblDoctorTableAdapter
        '
        Me.TblDoctorTableAdapter.ClearBeforeFill = True
        '
        'TblPharmacyTableAdapter
        '
        Me.TblPharmacyTableAdapter.ClearBeforeFill = True
        '
        'TblSurgeryTableAdapter
        '
        Me.TblSurgeryTableAdapter.ClearBeforeFill = True
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.lblPatient)
        Me.Panel1.Controls.Add(Me.dgReOrderSummary)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(240, 268)
        '
        'lblPatient
        '
        Me.lblPatient.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblPatient.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblPatient.Location = New System.Drawing.Point(0, 0)
        Me.lblPatient.Name = "lblPatient"
        Me.lblPatient.Size = New System.Drawing.Size(240, 24)
        Me.lblPatient.Text = "Label1"
        Me.lblPatient.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'dgReOrderSummary
        '
        Me.dgReOrderSummary.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.dgReOrderSummary.Location = New System.Drawing.Point(0, 27)
        Me.dgReOrderSummary.Name = "dgReOrderSummary"
        Me.dgReOrderSummary.Size = New System.Drawing.Size(240, 238)
        Me.dgReOrderSummary.TabIndex = 0
        '
        'frmReOrderSummary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Menu = Me.mainMenu1
        Me.Name = "frmReOrderSummary"
        Me.Text = "Reorder Summary"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents mnuClose As System.Windows.Forms.MenuItem
    Friend WithEvents TblMedicationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsMedicalRecords As prjMedicalRecords.dsMedicalRecords
    Friend WithEvents TblPharmacyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblSurgeryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblDoctorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblPatientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblPatientTableAdapter As prjMedicalRecords.dsMedicalRecordsTableAdapters.tblPatientTableAdapter
    Friend WithEvents TblMedicationTableAdapter As prjMedicalRecords.dsMedicalRecordsTableAdapters.tblMedicationTableAdapter
    Friend WithEvents TblDoctorTableAdapter As prjMedicalRecords.dsMedicalRecordsTableAdapters.tblDoctorTableAdapter
    Friend WithEvents TblPharmacyTableAdapter As prjMedicalRecords.dsMedicalRecordsTableAdapters.tblPharmacyTableAdapter
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel
    Friend WithEvents TblSurgeryTableAdapter As prjMedicalRecords.dsMedicalRecordsTableAdapters.tblSurgeryTableAdapter
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents mnuCancel As System.Windows.Forms.MenuItem
    Friend WithEvents lblPatient As System.Windows.Forms.Label
    Friend WithEvents dgReOrderSummary As System.Windows.Forms.DataGrid
End Class
