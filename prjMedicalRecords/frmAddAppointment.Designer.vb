<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddAppointment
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
        Me.TblDoctorTableAdapter = New prjMedicalRecords.dsMedicalRecordsTableAdapters.tblDoctorTableAdapter
        Me.TblDoctorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.dtpAppointmentDate = New System.Windows.Forms.DateTimePicker
        Me.dtpAppointmentTime = New System.Windows.Forms.DateTimePicker
        Me.cmbDoctor = New System.Windows.Forms.ComboBox
        Me.TblPatientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmbPatient = New System.Windows.Forms.ComboBox
        Me.TblPatientTableAdapter = New prjMedicalRecords.dsMedicalRecordsTableAdapters.tblPatientTableAdapter
        Me.TblSurgeryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmbSurgery = New System.Windows.Forms.ComboBox
        Me.TblSurgeryTableAdapter = New prjMedicalRecords.dsMedicalRecordsTableAdapters.tblSurgeryTableAdapter
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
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
        Me.Label1.Location = New System.Drawing.Point(1, 12)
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
        'TblDoctorTableAdapter
        '
        Me.TblDoctorTableAdapter.ClearBeforeFill = True
        '
        'TblDoctorBindingSource
        '
        Me.TblDoctorBindingSource.DataMember = "tblDoctor"
        Me.TblDoctorBindingSource.DataSource = Me.DsMedicalRecords
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(1, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 21)
        Me.Label2.Text = "Doctor"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(1, 77)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 21)
        Me.Label3.Text = "Surgery"
        '
        'dtpAppointmentDate
        '
        Me.dtpAppointmentDate.CustomFormat = "dd MMM yy"
        Me.dtpAppointmentDate.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.dtpAppointmentDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpAppointmentDate.Location = New System.Drawing.Point(70, 111)
        Me.dtpAppointmentDate.Name = "dtpAppointmentDate"
        Me.dtpAppointmentDate.Size = New System.Drawing.Size(149, 27)
        Me.dtpAppointmentDate.TabIndex = 27
        '
        'dtpAppointmentTime
        '
        Me.dtpAppointmentTime.CustomFormat = "HH:mm"
        Me.dtpAppointmentTime.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.dtpAppointmentTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpAppointmentTime.Location = New System.Drawing.Point(70, 144)
        Me.dtpAppointmentTime.Name = "dtpAppointmentTime"
        Me.dtpAppointmentTime.Size = New System.Drawing.Size(75, 27)
        Me.dtpAppointmentTime.TabIndex = 28
        '
        'cmbDoctor
        '
        Me.cmbDoctor.DataSource = Me.TblDoctorBindingSource
        Me.cmbDoctor.DisplayMember = "DoctorName"
        Me.cmbDoctor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDoctor.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.cmbDoctor.Location = New System.Drawing.Point(70, 45)
        Me.cmbDoctor.Name = "cmbDoctor"
        Me.cmbDoctor.Size = New System.Drawing.Size(150, 27)
        Me.cmbDoctor.TabIndex = 32
        Me.cmbDoctor.ValueMember = "DoctorID"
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
        Me.cmbPatient.Location = New System.Drawing.Point(70, 12)
        Me.cmbPatient.Name = "cmbPatient"
        Me.cmbPatient.Size = New System.Drawing.Size(150, 27)
        Me.cmbPatient.TabIndex = 33
        Me.cmbPatient.ValueMember = "PatientID"
        '
        'TblPatientTableAdapter
        '
        Me.TblPatientTableAdapter.ClearBeforeFill = True
        '
        'TblSurgeryBindingSource
        '
        Me.TblSurgeryBindingSource.DataMember = "tblSurgery"
        Me.TblSurgeryBindingSource.DataSource = Me.DsMedicalRecords
        '
        'cmbSurgery
        '
        Me.cmbSurgery.DataSource = Me.TblSurgeryBindingSource
        Me.cmbSurgery.DisplayMember = "SurgeryName"
        Me.cmbSurgery.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSurgery.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.cmbSurgery.Location = New System.Drawing.Point(70, 78)
        Me.cmbSurgery.Name = "cmbSurgery"
        Me.cmbSurgery.Size = New System.Drawing.Size(149, 27)
        Me.cmbSurgery.TabIndex = 34
        Me.cmbSurgery.ValueMember = "SurgeryID"
        '
        'TblSurgeryTableAdapter
        '
        Me.TblSurgeryTableAdapter.ClearBeforeFill = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(1, 145)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 21)
        Me.Label4.Text = "Time"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(1, 111)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 21)
        Me.Label5.Text = "Date"
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.cmbPatient)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.cmbSurgery)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.dtpAppointmentDate)
        Me.Panel1.Controls.Add(Me.cmbDoctor)
        Me.Panel1.Controls.Add(Me.dtpAppointmentTime)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(240, 222)
        '
        'frmAddAppointment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular)
        Me.Menu = Me.mnuMain
        Me.Name = "frmAddAppointment"
        Me.Text = "Appointment Details"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents mnuClose As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCancel As System.Windows.Forms.MenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DsMedicalRecords As prjMedicalRecords.dsMedicalRecords
    Friend WithEvents TblDoctorTableAdapter As prjMedicalRecords.dsMedicalRecordsTableAdapters.tblDoctorTableAdapter
    Friend WithEvents TblDoctorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dtpAppointmentDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpAppointmentTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmbDoctor As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPatient As System.Windows.Forms.ComboBox
    Friend WithEvents TblPatientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblPatientTableAdapter As prjMedicalRecords.dsMedicalRecordsTableAdapters.tblPatientTableAdapter
    Friend WithEvents cmbSurgery As System.Windows.Forms.ComboBox
    Friend WithEvents TblSurgeryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblSurgeryTableAdapter As prjMedicalRecords.dsMedicalRecordsTableAdapters.tblSurgeryTableAdapter
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel
End Class
