<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditPatientMedication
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
        Me.mnuClose = New System.Windows.Forms.MenuItem
        Me.mnuCancel = New System.Windows.Forms.MenuItem
        Me.Label1 = New System.Windows.Forms.Label
        Me.DsMedicalRecords = New prjMedicalRecords.dsMedicalRecords
        Me.Label2 = New System.Windows.Forms.Label
        Me.TblMedicationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmbMedication = New System.Windows.Forms.ComboBox
        Me.TblPatientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmbPatient = New System.Windows.Forms.ComboBox
        Me.TblPatientTableAdapter = New prjMedicalRecords.dsMedicalRecordsTableAdapters.tblPatientTableAdapter
        Me.TblMedicationTableAdapter = New prjMedicalRecords.dsMedicalRecordsTableAdapters.tblMedicationTableAdapter
        Me.dtpStartDate = New System.Windows.Forms.DateTimePicker
        Me.txtInitialValue = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtDailyQuantity = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.chkActive = New System.Windows.Forms.CheckBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.InputPanel1 = New Microsoft.WindowsCE.Forms.InputPanel
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnuMain
        '
        Me.mnuMain.MenuItems.Add(Me.mnuClose)
        Me.mnuMain.MenuItems.Add(Me.mnuCancel)
        '
        'mnuClose
        '
        Me.mnuClose.Text = "Close"
        '
        'mnuCancel
        '
        Me.mnuCancel.Text = "Cancel"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(7, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 21)
        Me.Label1.Text = "Patient"
        '
        'DsMedicalRecords
        '
        Me.DsMedicalRecords.DataSetName = "dsMedicalRecords"
        Me.DsMedicalRecords.Prefix = ""
        Me.DsMedicalRecords.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(7, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 21)
        Me.Label2.Text = "Medication"
        '
        'TblMedicationBindingSource
        '
        Me.TblMedicationBindingSource.DataMember = "tblMedication"
        Me.TblMedicationBindingSource.DataSource = Me.DsMedicalRecords
        '
        'cmbMedication
        '
        Me.cmbMedication.DataSource = Me.TblMedicationBindingSource
        Me.cmbMedication.DisplayMember = "MedicationTitle"
        Me.cmbMedication.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMedication.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.cmbMedication.Location = New System.Drawing.Point(93, 49)
        Me.cmbMedication.Name = "cmbMedication"
        Me.cmbMedication.Size = New System.Drawing.Size(133, 27)
        Me.cmbMedication.TabIndex = 32
        Me.cmbMedication.ValueMember = "MedicationID"
        '
        'TblPatientBindingSource
        '
        Me.TblPatientBindingSource.DataMember = "tblPatient"
        Me.TblPatientBindingSource.DataSource = Me.DsMedicalRecords
        '
        'cmbPatient
        '
        Me.cmbPatient.DataSource = Me.TblPatientBindingSource
        Me.cmbPatient.DisplayMember = "PatientFirstName"
        Me.cmbPatient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPatient.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.cmbPatient.Location = New System.Drawing.Point(93, 16)
        Me.cmbPatient.Name = "cmbPatient"
        Me.cmbPatient.Size = New System.Drawing.Size(133, 27)
        Me.cmbPatient.TabIndex = 33
        Me.cmbPatient.ValueMember = "PatientID"
        '
        'TblPatientTableAdapter
        '
        Me.TblPatientTableAdapter.ClearBeforeFill = True
        '
        'TblMedicationTableAdapter
        '
        Me.TblMedicationTableAdapter.ClearBeforeFill = True
        '
        'dtpStartDate
        '
        Me.dtpStartDate.CustomFormat = "dd MMM yy"
        Me.dtpStartDate.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.dtpStartDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStartDate.Location = New System.Drawing.Point(93, 82)
        Me.dtpStartDate.Name = "dtpStartDate"
        Me.dtpStartDate.Size = New System.Drawing.Size(132, 27)
        Me.dtpStartDate.TabIndex = 38
        '
        'txtInitialValue
        '
        Me.txtInitialValue.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.txtInitialValue.Location = New System.Drawing.Point(187, 115)
        Me.txtInitialValue.Name = "txtInitialValue"
        Me.txtInitialValue.Size = New System.Drawing.Size(38, 26)
        Me.txtInitialValue.TabIndex = 41
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(7, 115)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 21)
        Me.Label3.Text = "Initial Stock"
        '
        'txtDailyQuantity
        '
        Me.txtDailyQuantity.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.txtDailyQuantity.Location = New System.Drawing.Point(187, 147)
        Me.txtDailyQuantity.Name = "txtDailyQuantity"
        Me.txtDailyQuantity.Size = New System.Drawing.Size(37, 26)
        Me.txtDailyQuantity.TabIndex = 44
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(7, 147)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(123, 21)
        Me.Label4.Text = "Daily Quantity"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(7, 82)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 21)
        Me.Label5.Text = "Start Date"
        '
        'chkActive
        '
        Me.chkActive.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.chkActive.Location = New System.Drawing.Point(187, 179)
        Me.chkActive.Name = "chkActive"
        Me.chkActive.Size = New System.Drawing.Size(25, 35)
        Me.chkActive.TabIndex = 49
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(7, 179)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(123, 21)
        Me.Label6.Text = "Active"
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.chkActive)
        Me.Panel1.Controls.Add(Me.cmbMedication)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.cmbPatient)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.dtpStartDate)
        Me.Panel1.Controls.Add(Me.txtDailyQuantity)
        Me.Panel1.Controls.Add(Me.txtInitialValue)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(240, 265)
        '
        'frmEditPatientMedication
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Menu = Me.mnuMain
        Me.Name = "frmAddPatientMedication"
        Me.Text = "Medication Details"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents mnuClose As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCancel As System.Windows.Forms.MenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DsMedicalRecords As prjMedicalRecords.dsMedicalRecords
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbMedication As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPatient As System.Windows.Forms.ComboBox
    Friend WithEvents TblPatientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblPatientTableAdapter As prjMedicalRecords.dsMedicalRecordsTableAdapters.tblPatientTableAdapter
    Friend WithEvents TblMedicationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblMedicationTableAdapter As prjMedicalRecords.dsMedicalRecordsTableAdapters.tblMedicationTableAdapter
    Friend WithEvents dtpStartDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtInitialValue As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtDailyQuantity As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents chkActive As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel
End Class
