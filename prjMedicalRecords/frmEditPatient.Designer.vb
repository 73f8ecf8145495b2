<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditPatient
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
        Me.PatientFirstNameLabel = New System.Windows.Forms.Label
        Me.PatientSurnameLabel = New System.Windows.Forms.Label
        Me.PatientAddress1Label = New System.Windows.Forms.Label
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuClose = New System.Windows.Forms.MenuItem
        Me.TblPatientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PatientFirstNameTextBox = New System.Windows.Forms.TextBox
        Me.PatientSurnameTextBox = New System.Windows.Forms.TextBox
        Me.PatientAddress1TextBox = New System.Windows.Forms.TextBox
        Me.PatientAddress2TextBox = New System.Windows.Forms.TextBox
        Me.InputPanel1 = New Microsoft.WindowsCE.Forms.InputPanel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.dtpPatientDoB = New System.Windows.Forms.DateTimePicker
        Me.PatientMobileNoTextBox = New System.Windows.Forms.TextBox
        Me.PatientMobileNoLabel = New System.Windows.Forms.Label
        Me.PatientPostCodeTextBox = New System.Windows.Forms.TextBox
        Me.PatientPostCodeLabel = New System.Windows.Forms.Label
        Me.PatientCountyTextBox = New System.Windows.Forms.TextBox
        Me.PatientCountyLabel = New System.Windows.Forms.Label
        Me.PatientTownTextBox = New System.Windows.Forms.TextBox
        Me.PatientTownLabel = New System.Windows.Forms.Label
        Me.PatientDoBLabel = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PatientFirstNameLabel
        '
        Me.PatientFirstNameLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PatientFirstNameLabel.Location = New System.Drawing.Point(4, 3)
        Me.PatientFirstNameLabel.Name = "PatientFirstNameLabel"
        Me.PatientFirstNameLabel.Size = New System.Drawing.Size(106, 17)
        Me.PatientFirstNameLabel.Text = "First Name:"
        '
        'PatientSurnameLabel
        '
        Me.PatientSurnameLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PatientSurnameLabel.Location = New System.Drawing.Point(4, 30)
        Me.PatientSurnameLabel.Name = "PatientSurnameLabel"
        Me.PatientSurnameLabel.Size = New System.Drawing.Size(80, 21)
        Me.PatientSurnameLabel.Text = "Surname:"
        '
        'PatientAddress1Label
        '
        Me.PatientAddress1Label.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PatientAddress1Label.Location = New System.Drawing.Point(4, 57)
        Me.PatientAddress1Label.Name = "PatientAddress1Label"
        Me.PatientAddress1Label.Size = New System.Drawing.Size(72, 21)
        Me.PatientAddress1Label.Text = "Address:"
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.mnuClose)
        '
        'mnuClose
        '
        Me.mnuClose.Text = "Close"
        '
        'TblPatientBindingSource
        '
        Me.TblPatientBindingSource.DataMember = "tblPatient"
        Me.TblPatientBindingSource.DataSource = GetType(prjMedicalRecords.dsMedicalRecords)
        '
        'PatientFirstNameTextBox
        '
        Me.PatientFirstNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPatientBindingSource, "PatientFirstName", True))
        Me.PatientFirstNameTextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.PatientFirstNameTextBox.Location = New System.Drawing.Point(99, 3)
        Me.PatientFirstNameTextBox.Name = "PatientFirstNameTextBox"
        Me.PatientFirstNameTextBox.Size = New System.Drawing.Size(125, 26)
        Me.PatientFirstNameTextBox.TabIndex = 1
        '
        'PatientSurnameTextBox
        '
        Me.PatientSurnameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPatientBindingSource, "PatientSurname", True))
        Me.PatientSurnameTextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.PatientSurnameTextBox.Location = New System.Drawing.Point(99, 30)
        Me.PatientSurnameTextBox.Name = "PatientSurnameTextBox"
        Me.PatientSurnameTextBox.Size = New System.Drawing.Size(125, 26)
        Me.PatientSurnameTextBox.TabIndex = 3
        '
        'PatientAddress1TextBox
        '
        Me.PatientAddress1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPatientBindingSource, "PatientAddress1", True))
        Me.PatientAddress1TextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.PatientAddress1TextBox.Location = New System.Drawing.Point(99, 57)
        Me.PatientAddress1TextBox.Name = "PatientAddress1TextBox"
        Me.PatientAddress1TextBox.Size = New System.Drawing.Size(125, 26)
        Me.PatientAddress1TextBox.TabIndex = 7
        '
        'PatientAddress2TextBox
        '
        Me.PatientAddress2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPatientBindingSource, "PatientAddress2", True))
        Me.PatientAddress2TextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.PatientAddress2TextBox.Location = New System.Drawing.Point(99, 84)
        Me.PatientAddress2TextBox.Name = "PatientAddress2TextBox"
        Me.PatientAddress2TextBox.Size = New System.Drawing.Size(125, 26)
        Me.PatientAddress2TextBox.TabIndex = 9
        '
        'InputPanel1
        '
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.dtpPatientDoB)
        Me.Panel1.Controls.Add(Me.PatientMobileNoTextBox)
        Me.Panel1.Controls.Add(Me.PatientMobileNoLabel)
        Me.Panel1.Controls.Add(Me.PatientPostCodeTextBox)
        Me.Panel1.Controls.Add(Me.PatientPostCodeLabel)
        Me.Panel1.Controls.Add(Me.PatientCountyTextBox)
        Me.Panel1.Controls.Add(Me.PatientCountyLabel)
        Me.Panel1.Controls.Add(Me.PatientTownTextBox)
        Me.Panel1.Controls.Add(Me.PatientTownLabel)
        Me.Panel1.Controls.Add(Me.PatientDoBLabel)
        Me.Panel1.Controls.Add(Me.PatientFirstNameTextBox)
        Me.Panel1.Controls.Add(Me.PatientFirstNameLabel)
        Me.Panel1.Controls.Add(Me.PatientSurnameLabel)
        Me.Panel1.Controls.Add(Me.PatientSurnameTextBox)
        Me.Panel1.Controls.Add(Me.PatientAddress1Label)
        Me.Panel1.Controls.Add(Me.PatientAddress1TextBox)
        Me.Panel1.Controls.Add(Me.PatientAddress2TextBox)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(240, 256)
        '
        'dtpPatientDoB
        '
        Me.dtpPatientDoB.CustomFormat = "dd MMM yy"
        Me.dtpPatientDoB.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblPatientBindingSource, "PatientDoB", True))
        Me.dtpPatientDoB.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.dtpPatientDoB.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPatientDoB.Location = New System.Drawing.Point(99, 219)
        Me.dtpPatientDoB.Name = "dtpPatientDoB"
        Me.dtpPatientDoB.Size = New System.Drawing.Size(125, 27)
        Me.dtpPatientDoB.TabIndex = 47
        '
        'PatientMobileNoTextBox
        '
        Me.PatientMobileNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPatientBindingSource, "PatientMobileNo", True))
        Me.PatientMobileNoTextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.PatientMobileNoTextBox.Location = New System.Drawing.Point(99, 192)
        Me.PatientMobileNoTextBox.Name = "PatientMobileNoTextBox"
        Me.PatientMobileNoTextBox.Size = New System.Drawing.Size(125, 26)
        Me.PatientMobileNoTextBox.TabIndex = 46
        '
        'PatientMobileNoLabel
        '
        Me.PatientMobileNoLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PatientMobileNoLabel.Location = New System.Drawing.Point(3, 192)
        Me.PatientMobileNoLabel.Name = "PatientMobileNoLabel"
        Me.PatientMobileNoLabel.Size = New System.Drawing.Size(126, 21)
        Me.PatientMobileNoLabel.Text = "Mobile No:"
        '
        'PatientPostCodeTextBox
        '
        Me.PatientPostCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPatientBindingSource, "PatientPostCode", True))
        Me.PatientPostCodeTextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.PatientPostCodeTextBox.Location = New System.Drawing.Point(99, 165)
        Me.PatientPostCodeTextBox.Name = "PatientPostCodeTextBox"
        Me.PatientPostCodeTextBox.Size = New System.Drawing.Size(125, 26)
        Me.PatientPostCodeTextBox.TabIndex = 45
        '
        'PatientPostCodeLabel
        '
        Me.PatientPostCodeLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PatientPostCodeLabel.Location = New System.Drawing.Point(4, 165)
        Me.PatientPostCodeLabel.Name = "PatientPostCodeLabel"
        Me.PatientPostCodeLabel.Size = New System.Drawing.Size(129, 21)
        Me.PatientPostCodeLabel.Text = "Post Code:"
        '
        'PatientCountyTextBox
        '
        Me.PatientCountyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPatientBindingSource, "PatientCounty", True))
        Me.PatientCountyTextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.PatientCountyTextBox.Location = New System.Drawing.Point(99, 138)
        Me.PatientCountyTextBox.Name = "PatientCountyTextBox"
        Me.PatientCountyTextBox.Size = New System.Drawing.Size(125, 26)
        Me.PatientCountyTextBox.TabIndex = 44
        '
        'PatientCountyLabel
        '
        Me.PatientCountyLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PatientCountyLabel.Location = New System.Drawing.Point(4, 138)
        Me.PatientCountyLabel.Name = "PatientCountyLabel"
        Me.PatientCountyLabel.Size = New System.Drawing.Size(111, 21)
        Me.PatientCountyLabel.Text = "County:"
        '
        'PatientTownTextBox
        '
        Me.PatientTownTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPatientBindingSource, "PatientTown", True))
        Me.PatientTownTextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.PatientTownTextBox.Location = New System.Drawing.Point(99, 111)
        Me.PatientTownTextBox.Name = "PatientTownTextBox"
        Me.PatientTownTextBox.Size = New System.Drawing.Size(125, 26)
        Me.PatientTownTextBox.TabIndex = 43
        '
        'PatientTownLabel
        '
        Me.PatientTownLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PatientTownLabel.Location = New System.Drawing.Point(4, 111)
        Me.PatientTownLabel.Name = "PatientTownLabel"
        Me.PatientTownLabel.Size = New System.Drawing.Size(72, 21)
        Me.PatientTownLabel.Text = "Town:"
        '
        'PatientDoBLabel
        '
        Me.PatientDoBLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PatientDoBLabel.Location = New System.Drawing.Point(4, 219)
        Me.PatientDoBLabel.Name = "PatientDoBLabel"
        Me.PatientDoBLabel.Size = New System.Drawing.Size(95, 21)
        Me.PatientDoBLabel.Text = "DoB:"
        '
        'frmEditPatient
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Menu = Me.mainMenu1
        Me.MinimizeBox = False
        Me.Name = "frmEditPatient"
        Me.Text = "Edit Patient"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TblPatientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PatientFirstNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PatientSurnameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PatientAddress1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents PatientAddress2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents PatientFirstNameLabel As System.Windows.Forms.Label
    Friend WithEvents PatientSurnameLabel As System.Windows.Forms.Label
    Friend WithEvents PatientAddress1Label As System.Windows.Forms.Label
    Friend WithEvents mnuClose As System.Windows.Forms.MenuItem
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents dtpPatientDoB As System.Windows.Forms.DateTimePicker
    Friend WithEvents PatientMobileNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PatientMobileNoLabel As System.Windows.Forms.Label
    Friend WithEvents PatientPostCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PatientPostCodeLabel As System.Windows.Forms.Label
    Friend WithEvents PatientCountyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PatientCountyLabel As System.Windows.Forms.Label
    Friend WithEvents PatientTownTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PatientTownLabel As System.Windows.Forms.Label
    Friend WithEvents PatientDoBLabel As System.Windows.Forms.Label
End Class
