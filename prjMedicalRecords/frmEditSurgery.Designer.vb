<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditSurgery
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
        Me.TblSurgeryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.InputPanel1 = New Microsoft.WindowsCE.Forms.InputPanel
        Me.SurgeryPostCodeTextBox = New System.Windows.Forms.TextBox
        Me.SurgeryPostCodeLabel = New System.Windows.Forms.Label
        Me.SurgeryAltPhoneTextBox = New System.Windows.Forms.TextBox
        Me.SurgeryAltPhoneLabel = New System.Windows.Forms.Label
        Me.SurgeryCountyTextBox = New System.Windows.Forms.TextBox
        Me.SurgeryCountyLabel = New System.Windows.Forms.Label
        Me.SurgeryTownTextBox = New System.Windows.Forms.TextBox
        Me.SurgeryTownLabel = New System.Windows.Forms.Label
        Me.SurgeryAddress2TextBox = New System.Windows.Forms.TextBox
        Me.SurgeryAddress1TextBox = New System.Windows.Forms.TextBox
        Me.SurgeryAddress1Label = New System.Windows.Forms.Label
        Me.SurgeryPhoneTextBox = New System.Windows.Forms.TextBox
        Me.SurgeryPhoneLabel = New System.Windows.Forms.Label
        Me.SurgeryNameTextBox = New System.Windows.Forms.TextBox
        Me.SurgeryNameLabel = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.mnuClose)
        '
        'mnuClose
        '
        Me.mnuClose.Text = "Close"
        '
        'TblSurgeryBindingSource
        '
        Me.TblSurgeryBindingSource.DataMember = "tblSurgery"
        Me.TblSurgeryBindingSource.DataSource = GetType(prjMedicalRecords.dsMedicalRecords)
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.SurgeryPostCodeTextBox)
        Me.Panel1.Controls.Add(Me.SurgeryPostCodeLabel)
        Me.Panel1.Controls.Add(Me.SurgeryAltPhoneTextBox)
        Me.Panel1.Controls.Add(Me.SurgeryAltPhoneLabel)
        Me.Panel1.Controls.Add(Me.SurgeryCountyTextBox)
        Me.Panel1.Controls.Add(Me.SurgeryCountyLabel)
        Me.Panel1.Controls.Add(Me.SurgeryTownTextBox)
        Me.Panel1.Controls.Add(Me.SurgeryTownLabel)
        Me.Panel1.Controls.Add(Me.SurgeryAddress2TextBox)
        Me.Panel1.Controls.Add(Me.SurgeryAddress1TextBox)
        Me.Panel1.Controls.Add(Me.SurgeryAddress1Label)
        Me.Panel1.Controls.Add(Me.SurgeryPhoneTextBox)
        Me.Panel1.Controls.Add(Me.SurgeryPhoneLabel)
        Me.Panel1.Controls.Add(Me.SurgeryNameTextBox)
        Me.Panel1.Controls.Add(Me.SurgeryNameLabel)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(240, 265)
        '
        'SurgeryPostCodeTextBox
        '
        Me.SurgeryPostCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSurgeryBindingSource, "SurgeryPostCode", True))
        Me.SurgeryPostCodeTextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.SurgeryPostCodeTextBox.Location = New System.Drawing.Point(120, 138)
        Me.SurgeryPostCodeTextBox.Name = "SurgeryPostCodeTextBox"
        Me.SurgeryPostCodeTextBox.Size = New System.Drawing.Size(100, 26)
        Me.SurgeryPostCodeTextBox.TabIndex = 30
        '
        'SurgeryPostCodeLabel
        '
        Me.SurgeryPostCodeLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SurgeryPostCodeLabel.Location = New System.Drawing.Point(18, 138)
        Me.SurgeryPostCodeLabel.Name = "SurgeryPostCodeLabel"
        Me.SurgeryPostCodeLabel.Size = New System.Drawing.Size(80, 21)
        Me.SurgeryPostCodeLabel.Text = "Post Code:"
        '
        'SurgeryAltPhoneTextBox
        '
        Me.SurgeryAltPhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSurgeryBindingSource, "SurgeryAltPhone", True))
        Me.SurgeryAltPhoneTextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.SurgeryAltPhoneTextBox.Location = New System.Drawing.Point(120, 192)
        Me.SurgeryAltPhoneTextBox.Name = "SurgeryAltPhoneTextBox"
        Me.SurgeryAltPhoneTextBox.Size = New System.Drawing.Size(100, 26)
        Me.SurgeryAltPhoneTextBox.TabIndex = 29
        '
        'SurgeryAltPhoneLabel
        '
        Me.SurgeryAltPhoneLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SurgeryAltPhoneLabel.Location = New System.Drawing.Point(18, 192)
        Me.SurgeryAltPhoneLabel.Name = "SurgeryAltPhoneLabel"
        Me.SurgeryAltPhoneLabel.Size = New System.Drawing.Size(80, 21)
        Me.SurgeryAltPhoneLabel.Text = "Alt Phone:"
        '
        'SurgeryCountyTextBox
        '
        Me.SurgeryCountyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSurgeryBindingSource, "SurgeryCounty", True))
        Me.SurgeryCountyTextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.SurgeryCountyTextBox.Location = New System.Drawing.Point(120, 111)
        Me.SurgeryCountyTextBox.Name = "SurgeryCountyTextBox"
        Me.SurgeryCountyTextBox.Size = New System.Drawing.Size(100, 26)
        Me.SurgeryCountyTextBox.TabIndex = 28
        '
        'SurgeryCountyLabel
        '
        Me.SurgeryCountyLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SurgeryCountyLabel.Location = New System.Drawing.Point(18, 111)
        Me.SurgeryCountyLabel.Name = "SurgeryCountyLabel"
        Me.SurgeryCountyLabel.Size = New System.Drawing.Size(79, 21)
        Me.SurgeryCountyLabel.Text = "County:"
        '
        'SurgeryTownTextBox
        '
        Me.SurgeryTownTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSurgeryBindingSource, "SurgeryTown", True))
        Me.SurgeryTownTextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.SurgeryTownTextBox.Location = New System.Drawing.Point(120, 84)
        Me.SurgeryTownTextBox.Name = "SurgeryTownTextBox"
        Me.SurgeryTownTextBox.Size = New System.Drawing.Size(100, 26)
        Me.SurgeryTownTextBox.TabIndex = 27
        '
        'SurgeryTownLabel
        '
        Me.SurgeryTownLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SurgeryTownLabel.Location = New System.Drawing.Point(18, 84)
        Me.SurgeryTownLabel.Name = "SurgeryTownLabel"
        Me.SurgeryTownLabel.Size = New System.Drawing.Size(97, 21)
        Me.SurgeryTownLabel.Text = "Town:"
        '
        'SurgeryAddress2TextBox
        '
        Me.SurgeryAddress2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSurgeryBindingSource, "SurgeryAddress2", True))
        Me.SurgeryAddress2TextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.SurgeryAddress2TextBox.Location = New System.Drawing.Point(120, 57)
        Me.SurgeryAddress2TextBox.Name = "SurgeryAddress2TextBox"
        Me.SurgeryAddress2TextBox.Size = New System.Drawing.Size(100, 26)
        Me.SurgeryAddress2TextBox.TabIndex = 26
        '
        'SurgeryAddress1TextBox
        '
        Me.SurgeryAddress1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSurgeryBindingSource, "SurgeryAddress1", True))
        Me.SurgeryAddress1TextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.SurgeryAddress1TextBox.Location = New System.Drawing.Point(120, 30)
        Me.SurgeryAddress1TextBox.Name = "SurgeryAddress1TextBox"
        Me.SurgeryAddress1TextBox.Size = New System.Drawing.Size(100, 26)
        Me.SurgeryAddress1TextBox.TabIndex = 25
        '
        'SurgeryAddress1Label
        '
        Me.SurgeryAddress1Label.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SurgeryAddress1Label.Location = New System.Drawing.Point(18, 30)
        Me.SurgeryAddress1Label.Name = "SurgeryAddress1Label"
        Me.SurgeryAddress1Label.Size = New System.Drawing.Size(68, 21)
        Me.SurgeryAddress1Label.Text = "Address:"
        '
        'SurgeryPhoneTextBox
        '
        Me.SurgeryPhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSurgeryBindingSource, "SurgeryPhone", True))
        Me.SurgeryPhoneTextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.SurgeryPhoneTextBox.Location = New System.Drawing.Point(120, 165)
        Me.SurgeryPhoneTextBox.Name = "SurgeryPhoneTextBox"
        Me.SurgeryPhoneTextBox.Size = New System.Drawing.Size(100, 26)
        Me.SurgeryPhoneTextBox.TabIndex = 24
        '
        'SurgeryPhoneLabel
        '
        Me.SurgeryPhoneLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SurgeryPhoneLabel.Location = New System.Drawing.Point(18, 165)
        Me.SurgeryPhoneLabel.Name = "SurgeryPhoneLabel"
        Me.SurgeryPhoneLabel.Size = New System.Drawing.Size(79, 21)
        Me.SurgeryPhoneLabel.Text = "Phone:"
        '
        'SurgeryNameTextBox
        '
        Me.SurgeryNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSurgeryBindingSource, "SurgeryName", True))
        Me.SurgeryNameTextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.SurgeryNameTextBox.Location = New System.Drawing.Point(120, 3)
        Me.SurgeryNameTextBox.Name = "SurgeryNameTextBox"
        Me.SurgeryNameTextBox.Size = New System.Drawing.Size(100, 26)
        Me.SurgeryNameTextBox.TabIndex = 23
        '
        'SurgeryNameLabel
        '
        Me.SurgeryNameLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SurgeryNameLabel.Location = New System.Drawing.Point(18, 3)
        Me.SurgeryNameLabel.Name = "SurgeryNameLabel"
        Me.SurgeryNameLabel.Size = New System.Drawing.Size(96, 21)
        Me.SurgeryNameLabel.Text = "Name:"
        '
        'frmEditSurgery
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Menu = Me.mainMenu1
        Me.MinimizeBox = False
        Me.Name = "frmEditSurgery"
        Me.Text = "Edit Surgery"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TblSurgeryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents mnuClose As System.Windows.Forms.MenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SurgeryPostCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SurgeryPostCodeLabel As System.Windows.Forms.Label
    Friend WithEvents SurgeryAltPhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SurgeryAltPhoneLabel As System.Windows.Forms.Label
    Friend WithEvents SurgeryCountyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SurgeryCountyLabel As System.Windows.Forms.Label
    Friend WithEvents SurgeryTownTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SurgeryTownLabel As System.Windows.Forms.Label
    Friend WithEvents SurgeryAddress2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents SurgeryAddress1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents SurgeryAddress1Label As System.Windows.Forms.Label
    Friend WithEvents SurgeryPhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SurgeryPhoneLabel As System.Windows.Forms.Label
    Friend WithEvents SurgeryNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SurgeryNameLabel As System.Windows.Forms.Label
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel
End Class
