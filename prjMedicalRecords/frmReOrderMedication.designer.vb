<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReOrderMedication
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
        Me.Label8 = New System.Windows.Forms.Label
        Me.cmbPatient = New System.Windows.Forms.ComboBox
        Me.txtFillQuantity = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.dtpFilled = New System.Windows.Forms.DateTimePicker
        Me.Label5 = New System.Windows.Forms.Label
        Me.dtpRequest = New System.Windows.Forms.DateTimePicker
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbMedication = New System.Windows.Forms.ComboBox
        Me.cmbSurgery = New System.Windows.Forms.ComboBox
        Me.cmbPharmacy = New System.Windows.Forms.ComboBox
        Me.cmbDoctor = New System.Windows.Forms.ComboBox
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
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.cmbPatient)
        Me.Panel1.Controls.Add(Me.txtFillQuantity)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.dtpFilled)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.dtpRequest)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.cmbMedication)
        Me.Panel1.Controls.Add(Me.cmbSurgery)
        Me.Panel1.Controls.Add(Me.cmbPharmacy)
        Me.Panel1.Controls.Add(Me.cmbDoctor)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(240, 268)
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.Location = New System.Drawing.Point(3, 3)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 30)
        Me.Label8.Text = "Patient"
        '
        'cmbPatient
        '
        Me.cmbPatient.DataSource = Me.TblPatientBindingSource
        Me.cmbPatient.DisplayMember = "PatientFirstName"
        Me.cmbPatient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPatient.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.cmbPatient.Location = New System.Drawing.Point(99, 3)
        Me.cmbPatient.Name = "cmbPatient"
        Me.cmbPatient.Size = New System.Drawing.Size(126, 27)
        Me.cmbPatient.TabIndex = 28
        Me.cmbPatient.ValueMember = "PatientID"
        '
        'txtFillQuantity
        '
        Me.txtFillQuantity.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.txtFillQuantity.Location = New System.Drawing.Point(99, 240)
        Me.txtFillQuantity.Name = "txtFillQuantity"
        Me.txtFillQuantity.Size = New System.Drawing.Size(126, 26)
        Me.txtFillQuantity.TabIndex = 19
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(3, 240)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 30)
        Me.Label7.Text = "Quantity"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(3, 204)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 30)
        Me.Label6.Text = "Fill Date"
        '
        'dtpFilled
        '
        Me.dtpFilled.CustomFormat = "dd MMM yy"
        Me.dtpFilled.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.dtpFilled.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFilled.Location = New System.Drawing.Point(99, 204)
        Me.dtpFilled.Name = "dtpFilled"
        Me.dtpFilled.Size = New System.Drawing.Size(126, 27)
        Me.dtpFilled.TabIndex = 15
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(3, 135)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 30)
        Me.Label5.Text = "Req Date"
        '
        'dtpRequest
        '
        Me.dtpRequest.CustomFormat = "dd MMM yy"
        Me.dtpRequest.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.dtpRequest.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpRequest.Location = New System.Drawing.Point(99, 135)
        Me.dtpRequest.Name = "dtpRequest"
        Me.dtpRequest.Size = New System.Drawing.Size(126, 27)
        Me.dtpRequest.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(3, 69)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 30)
        Me.Label4.Text = "Doctor"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(3, 102)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 30)
        Me.Label3.Text = "Surgery"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(3, 171)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 30)
        Me.Label2.Text = "Pharmacy"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(3, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 30)
        Me.Label1.Text = "Medication"
        '
        'cmbMedication
        '
        Me.cmbMedication.DataSource = Me.TblMedicationBindingSource
        Me.cmbMedication.DisplayMember = "MedicationTitle"
        Me.cmbMedication.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMedication.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.cmbMedication.Location = New System.Drawing.Point(99, 36)
        Me.cmbMedication.Name = "cmbMedication"
        Me.cmbMedication.Size = New System.Drawing.Size(126, 27)
        Me.cmbMedication.TabIndex = 3
        Me.cmbMedication.ValueMember = "MedicationID"
        '
        'cmbSurgery
        '
        Me.cmbSurgery.DataSource = Me.TblSurgeryBindingSource
        Me.cmbSurgery.DisplayMember = "SurgeryName"
        Me.cmbSurgery.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSurgery.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.cmbSurgery.Location = New System.Drawing.Point(99, 102)
        Me.cmbSurgery.Name = "cmbSurgery"
        Me.cmbSurgery.Size = New System.Drawing.Size(126, 27)
        Me.cmbSurgery.TabIndex = 2
        Me.cmbSurgery.ValueMember = "SurgeryID"
        '
        'cmbPharmacy
        '
        Me.cmbPharmacy.DataSource = Me.TblPharmacyBindingSource
        Me.cmbPharmacy.DisplayMember = "PharmacyName"
        Me.cmbPharmacy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPharmacy.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.cmbPharmacy.Location = New System.Drawing.Point(99, 171)
        Me.cmbPharmacy.Name = "cmbPharmacy"
        Me.cmbPharmacy.Size = New System.Drawing.Size(126, 27)
        Me.cmbPharmacy.TabIndex = 1
        Me.cmbPharmacy.ValueMember = "PharmacyID"
        '
        'cmbDoctor
        '
        Me.cmbDoctor.DataSource = Me.TblDoctorBindingSource
        Me.cmbDoctor.DisplayMember = "DoctorName"
        Me.cmbDoctor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDoctor.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.cmbDoctor.Location = New System.Drawing.Point(99, 69)
        Me.cmbDoctor.Name = "cmbDoctor"
        Me.cmbDoctor.Size = New System.Drawing.Size(126, 27)
        Me.cmbDoctor.TabIndex = 0
        Me.cmbDoctor.ValueMember = "DoctorID"
        '
        'frmReOrderMedication
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Menu = Me.mainMenu1
        Me.Name = "frmReOrderMedication"
        Me.Text = "Reorder Medication"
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
    Friend WithEvents cmbMedication As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSurgery As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPharmacy As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDoctor As System.Windows.Forms.ComboBox
    Friend WithEvents txtFillQuantity As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents dtpFilled As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents dtpRequest As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents mnuCancel As System.Windows.Forms.MenuItem
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cmbPatient As System.Windows.Forms.ComboBox
End Class
