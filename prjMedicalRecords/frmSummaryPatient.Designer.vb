<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSummaryPatient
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSummaryPatient))
        Me.TblPatientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PatientFirstNameLabel = New System.Windows.Forms.Label
        Me.PatientSurnameLabel = New System.Windows.Forms.Label
        Me.PatientDoBLabel = New System.Windows.Forms.Label
        Me.PatientAddress1Label = New System.Windows.Forms.Label
        Me.PatientTownLabel = New System.Windows.Forms.Label
        Me.PatientCountyLabel = New System.Windows.Forms.Label
        Me.PatientPostCodeLabel = New System.Windows.Forms.Label
        Me.PatientMobileNoLabel = New System.Windows.Forms.Label
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuClose = New System.Windows.Forms.MenuItem
        Me.mnuPatient = New System.Windows.Forms.MenuItem
        Me.mnuAppointment = New System.Windows.Forms.MenuItem
        Me.mnuMedication = New System.Windows.Forms.MenuItem
        Me.mnuEdit = New System.Windows.Forms.MenuItem
        Me.mnuReOrder = New System.Windows.Forms.MenuItem
        Me.PatientIDLabel1 = New System.Windows.Forms.Label
        Me.PatientFirstNameLabel1 = New System.Windows.Forms.Label
        Me.PatientSurnameLabel1 = New System.Windows.Forms.Label
        Me.PatientAddress1Label1 = New System.Windows.Forms.Label
        Me.PatientAddress2Label1 = New System.Windows.Forms.Label
        Me.PatientTownLabel1 = New System.Windows.Forms.Label
        Me.PatientCountyLabel1 = New System.Windows.Forms.Label
        Me.PatientPostCodeLabel1 = New System.Windows.Forms.Label
        Me.PatientMobileNoLabel1 = New System.Windows.Forms.Label
        Me.dgPatientDoctor = New System.Windows.Forms.DataGrid
        Me.dgPatientMedication = New System.Windows.Forms.DataGrid
        Me.pbxDoctor = New System.Windows.Forms.PictureBox
        Me.pbxMedication = New System.Windows.Forms.PictureBox
        Me.InputPanel1 = New Microsoft.WindowsCE.Forms.InputPanel
        Me.dtpPatientDoB = New System.Windows.Forms.DateTimePicker
        Me.mnuShowReOrder = New System.Windows.Forms.MenuItem
        Me.SuspendLayout()
        '
        'TblPatientBindingSource
        '
        Me.TblPatientBindingSource.DataMember = "tblPatient"
        Me.TblPatientBindingSource.DataSource = GetType(prjMedicalRecords.dsMedicalRecords)
        '
        'PatientFirstNameLabel
        '
        Me.PatientFirstNameLabel.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblPatientBindingSource, "PatientFirstName", True))
        Me.PatientFirstNameLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PatientFirstNameLabel.Location = New System.Drawing.Point(4, 5)
        Me.PatientFirstNameLabel.Name = "PatientFirstNameLabel"
        Me.PatientFirstNameLabel.Size = New System.Drawing.Size(84, 21)
        Me.PatientFirstNameLabel.Text = "First Name:"
        '
        'PatientSurnameLabel
        '
        Me.PatientSurnameLabel.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblPatientBindingSource, "PatientSurname", True))
        Me.PatientSurnameLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PatientSurnameLabel.Location = New System.Drawing.Point(4, 26)
        Me.PatientSurnameLabel.Name = "PatientSurnameLabel"
        Me.PatientSurnameLabel.Size = New System.Drawing.Size(84, 21)
        Me.PatientSurnameLabel.Text = "Surname:"
        '
        'PatientDoBLabel
        '
        Me.PatientDoBLabel.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblPatientBindingSource, "PatientDoB", True))
        Me.PatientDoBLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PatientDoBLabel.Location = New System.Drawing.Point(4, 174)
        Me.PatientDoBLabel.Name = "PatientDoBLabel"
        Me.PatientDoBLabel.Size = New System.Drawing.Size(83, 21)
        Me.PatientDoBLabel.Text = "DoB:"
        '
        'PatientAddress1Label
        '
        Me.PatientAddress1Label.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblPatientBindingSource, "PatientAddress1", True))
        Me.PatientAddress1Label.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PatientAddress1Label.Location = New System.Drawing.Point(4, 47)
        Me.PatientAddress1Label.Name = "PatientAddress1Label"
        Me.PatientAddress1Label.Size = New System.Drawing.Size(84, 21)
        Me.PatientAddress1Label.Text = "Address"
        '
        'PatientTownLabel
        '
        Me.PatientTownLabel.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblPatientBindingSource, "PatientTown", True))
        Me.PatientTownLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PatientTownLabel.Location = New System.Drawing.Point(5, 87)
        Me.PatientTownLabel.Name = "PatientTownLabel"
        Me.PatientTownLabel.Size = New System.Drawing.Size(83, 21)
        Me.PatientTownLabel.Text = "Town:"
        '
        'PatientCountyLabel
        '
        Me.PatientCountyLabel.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblPatientBindingSource, "PatientCounty", True))
        Me.PatientCountyLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PatientCountyLabel.Location = New System.Drawing.Point(5, 108)
        Me.PatientCountyLabel.Name = "PatientCountyLabel"
        Me.PatientCountyLabel.Size = New System.Drawing.Size(83, 21)
        Me.PatientCountyLabel.Text = "County:"
        '
        'PatientPostCodeLabel
        '
        Me.PatientPostCodeLabel.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblPatientBindingSource, "PatientPostCode", True))
        Me.PatientPostCodeLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PatientPostCodeLabel.Location = New System.Drawing.Point(5, 129)
        Me.PatientPostCodeLabel.Name = "PatientPostCodeLabel"
        Me.PatientPostCodeLabel.Size = New System.Drawing.Size(83, 21)
        Me.PatientPostCodeLabel.Text = "Post Code:"
        '
        'PatientMobileNoLabel
        '
        Me.PatientMobileNoLabel.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblPatientBindingSource, "PatientMobileNo", True))
        Me.PatientMobileNoLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PatientMobileNoLabel.Location = New System.Drawing.Point(5, 150)
        Me.PatientMobileNoLabel.Name = "PatientMobileNoLabel"
        Me.PatientMobileNoLabel.Size = New System.Drawing.Size(83, 21)
        Me.PatientMobileNoLabel.Text = "Mobile No:"
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.mnuClose)
        Me.mainMenu1.MenuItems.Add(Me.mnuPatient)
        '
        'mnuClose
        '
        Me.mnuClose.Text = "Close"
        '
        'mnuPatient
        '
        Me.mnuPatient.MenuItems.Add(Me.mnuAppointment)
        Me.mnuPatient.MenuItems.Add(Me.mnuMedication)
        Me.mnuPatient.MenuItems.Add(Me.mnuEdit)
        Me.mnuPatient.MenuItems.Add(Me.mnuReOrder)
        Me.mnuPatient.MenuItems.Add(Me.mnuShowReOrder)
        Me.mnuPatient.Text = "Patient"
        '
        'mnuAppointment
        '
        Me.mnuAppointment.Text = "Add Appointment"
        '
        'mnuMedication
        '
        Me.mnuMedication.Text = "Add Medication"
        '
        'mnuEdit
        '
        Me.mnuEdit.Text = "Edit Details"
        '
        'mnuReOrder
        '
        Me.mnuReOrder.Text = "Reorder Medication"
        '
        'PatientIDLabel1
        '
        Me.PatientIDLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPatientBindingSource, "PatientID", True))
        Me.PatientIDLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblPatientBindingSource, "PatientID", True))
        Me.PatientIDLabel1.Location = New System.Drawing.Point(123, 215)
        Me.PatientIDLabel1.Name = "PatientIDLabel1"
        Me.PatientIDLabel1.Size = New System.Drawing.Size(42, 35)
        Me.PatientIDLabel1.Visible = False
        '
        'PatientFirstNameLabel1
        '
        Me.PatientFirstNameLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPatientBindingSource, "PatientFirstName", True))
        Me.PatientFirstNameLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblPatientBindingSource, "PatientFirstName", True))
        Me.PatientFirstNameLabel1.Location = New System.Drawing.Point(94, 5)
        Me.PatientFirstNameLabel1.Name = "PatientFirstNameLabel1"
        Me.PatientFirstNameLabel1.Size = New System.Drawing.Size(123, 20)
        '
        'PatientSurnameLabel1
        '
        Me.PatientSurnameLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPatientBindingSource, "PatientSurname", True))
        Me.PatientSurnameLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblPatientBindingSource, "PatientSurname", True))
        Me.PatientSurnameLabel1.Location = New System.Drawing.Point(94, 26)
        Me.PatientSurnameLabel1.Name = "PatientSurnameLabel1"
        Me.PatientSurnameLabel1.Size = New System.Drawing.Size(123, 20)
        '
        'PatientAddress1Label1
        '
        Me.PatientAddress1Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPatientBindingSource, "PatientAddress1", True))
        Me.PatientAddress1Label1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblPatientBindingSource, "PatientAddress1", True))
        Me.PatientAddress1Label1.Location = New System.Drawing.Point(94, 47)
        Me.PatientAddress1Label1.Name = "PatientAddress1Label1"
        Me.PatientAddress1Label1.Size = New System.Drawing.Size(129, 20)
        '
        'PatientAddress2Label1
        '
        Me.PatientAddress2Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPatientBindingSource, "PatientAddress2", True))
        Me.PatientAddress2Label1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblPatientBindingSource, "PatientAddress2", True))
        Me.PatientAddress2Label1.Location = New System.Drawing.Point(94, 67)
        Me.PatientAddress2Label1.Name = "PatientAddress2Label1"
        Me.PatientAddress2Label1.Size = New System.Drawing.Size(128, 20)
        '
        'PatientTownLabel1
        '
        Me.PatientTownLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPatientBindingSource, "PatientTown", True))
        Me.PatientTownLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblPatientBindingSource, "PatientTown", True))
        Me.PatientTownLabel1.Location = New System.Drawing.Point(94, 87)
        Me.PatientTownLabel1.Name = "PatientTownLabel1"
        Me.PatientTownLabel1.Size = New System.Drawing.Size(129, 20)
        '
        'PatientCountyLabel1
        '
        Me.PatientCountyLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPatientBindingSource, "PatientCounty", True))
        Me.PatientCountyLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblPatientBindingSource, "PatientCounty", True))
        Me.PatientCountyLabel1.Location = New System.Drawing.Point(94, 109)
        Me.PatientCountyLabel1.Name = "PatientCountyLabel1"
        Me.PatientCountyLabel1.Size = New System.Drawing.Size(128, 20)
        '
        'PatientPostCodeLabel1
        '
        Me.PatientPostCodeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPatientBindingSource, "PatientPostCode", True))
        Me.PatientPostCodeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblPatientBindingSource, "PatientPostCode", True))
        Me.PatientPostCodeLabel1.Location = New System.Drawing.Point(94, 129)
        Me.PatientPostCodeLabel1.Name = "PatientPostCodeLabel1"
        Me.PatientPostCodeLabel1.Size = New System.Drawing.Size(130, 20)
        '
        'PatientMobileNoLabel1
        '
        Me.PatientMobileNoLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPatientBindingSource, "PatientMobileNo", True))
        Me.PatientMobileNoLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblPatientBindingSource, "PatientMobileNo", True))
        Me.PatientMobileNoLabel1.Location = New System.Drawing.Point(94, 150)
        Me.PatientMobileNoLabel1.Name = "PatientMobileNoLabel1"
        Me.PatientMobileNoLabel1.Size = New System.Drawing.Size(130, 20)
        '
        'dgPatientDoctor
        '
        Me.dgPatientDoctor.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.dgPatientDoctor.Location = New System.Drawing.Point(3, 215)
        Me.dgPatientDoctor.Name = "dgPatientDoctor"
        Me.dgPatientDoctor.Size = New System.Drawing.Size(54, 45)
        Me.dgPatientDoctor.TabIndex = 48
        Me.dgPatientDoctor.Visible = False
        '
        'dgPatientMedication
        '
        Me.dgPatientMedication.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.dgPatientMedication.Location = New System.Drawing.Point(63, 215)
        Me.dgPatientMedication.Name = "dgPatientMedication"
        Me.dgPatientMedication.Size = New System.Drawing.Size(54, 45)
        Me.dgPatientMedication.TabIndex = 47
        Me.dgPatientMedication.Visible = False
        '
        'pbxDoctor
        '
        Me.pbxDoctor.Image = CType(resources.GetObject("pbxDoctor.Image"), System.Drawing.Image)
        Me.pbxDoctor.Location = New System.Drawing.Point(201, 174)
        Me.pbxDoctor.Name = "pbxDoctor"
        Me.pbxDoctor.Size = New System.Drawing.Size(36, 40)
        Me.pbxDoctor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'pbxMedication
        '
        Me.pbxMedication.Image = CType(resources.GetObject("pbxMedication.Image"), System.Drawing.Image)
        Me.pbxMedication.Location = New System.Drawing.Point(201, 220)
        Me.pbxMedication.Name = "pbxMedication"
        Me.pbxMedication.Size = New System.Drawing.Size(36, 40)
        Me.pbxMedication.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'dtpPatientDoB
        '
        Me.dtpPatientDoB.CustomFormat = "dd MMM yy"
        Me.dtpPatientDoB.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblPatientBindingSource, "PatientDoB", True))
        Me.dtpPatientDoB.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPatientDoB.Location = New System.Drawing.Point(94, 173)
        Me.dtpPatientDoB.Name = "dtpPatientDoB"
        Me.dtpPatientDoB.Size = New System.Drawing.Size(101, 22)
        Me.dtpPatientDoB.TabIndex = 68
        '
        'mnuShowReOrder
        '
        Me.mnuShowReOrder.Text = "Show Reorders"
        '
        'frmSummaryPatient
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.ControlBox = False
        Me.Controls.Add(Me.dgPatientDoctor)
        Me.Controls.Add(Me.dgPatientMedication)
        Me.Controls.Add(Me.dtpPatientDoB)
        Me.Controls.Add(Me.pbxDoctor)
        Me.Controls.Add(Me.pbxMedication)
        Me.Controls.Add(Me.PatientMobileNoLabel1)
        Me.Controls.Add(Me.PatientMobileNoLabel)
        Me.Controls.Add(Me.PatientPostCodeLabel1)
        Me.Controls.Add(Me.PatientPostCodeLabel)
        Me.Controls.Add(Me.PatientCountyLabel1)
        Me.Controls.Add(Me.PatientCountyLabel)
        Me.Controls.Add(Me.PatientTownLabel1)
        Me.Controls.Add(Me.PatientTownLabel)
        Me.Controls.Add(Me.PatientAddress2Label1)
        Me.Controls.Add(Me.PatientAddress1Label1)
        Me.Controls.Add(Me.PatientAddress1Label)
        Me.Controls.Add(Me.PatientDoBLabel)
        Me.Controls.Add(Me.PatientSurnameLabel1)
        Me.Controls.Add(Me.PatientSurnameLabel)
        Me.Controls.Add(Me.PatientFirstNameLabel1)
        Me.Controls.Add(Me.PatientFirstNameLabel)
        Me.Controls.Add(Me.PatientIDLabel1)
        Me.Menu = Me.mainMenu1
        Me.MinimizeBox = False
        Me.Name = "frmSummaryPatient"
        Me.Text = "Patient Summary"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents mnuClose As System.Windows.Forms.MenuItem
    Friend WithEvents TblPatientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PatientIDLabel1 As System.Windows.Forms.Label
    Friend WithEvents PatientFirstNameLabel1 As System.Windows.Forms.Label
    Friend WithEvents PatientSurnameLabel1 As System.Windows.Forms.Label
    Friend WithEvents PatientAddress1Label1 As System.Windows.Forms.Label
    Friend WithEvents PatientAddress2Label1 As System.Windows.Forms.Label
    Friend WithEvents PatientTownLabel1 As System.Windows.Forms.Label
    Friend WithEvents PatientCountyLabel1 As System.Windows.Forms.Label
    Friend WithEvents PatientPostCodeLabel1 As System.Windows.Forms.Label
    Friend WithEvents PatientMobileNoLabel1 As System.Windows.Forms.Label
    Friend WithEvents PatientFirstNameLabel As System.Windows.Forms.Label
    Friend WithEvents PatientSurnameLabel As System.Windows.Forms.Label
    Friend WithEvents PatientDoBLabel As System.Windows.Forms.Label
    Friend WithEvents PatientAddress1Label As System.Windows.Forms.Label
    Friend WithEvents PatientTownLabel As System.Windows.Forms.Label
    Friend WithEvents PatientCountyLabel As System.Windows.Forms.Label
    Friend WithEvents PatientPostCodeLabel As System.Windows.Forms.Label
    Friend WithEvents PatientMobileNoLabel As System.Windows.Forms.Label
    Friend WithEvents dgPatientDoctor As System.Windows.Forms.DataGrid
    Friend WithEvents dgPatientMedication As System.Windows.Forms.DataGrid
    Friend WithEvents pbxDoctor As System.Windows.Forms.PictureBox
    Friend WithEvents pbxMedication As System.Windows.Forms.PictureBox
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel
    Friend WithEvents mnuPatient As System.Windows.Forms.MenuItem
    Friend WithEvents dtpPatientDoB As System.Windows.Forms.DateTimePicker
    Friend WithEvents mnuAppointment As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMedication As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEdit As System.Windows.Forms.MenuItem
    Friend WithEvents mnuReOrder As System.Windows.Forms.MenuItem
    Friend WithEvents mnuShowReOrder As System.Windows.Forms.MenuItem
End Class
