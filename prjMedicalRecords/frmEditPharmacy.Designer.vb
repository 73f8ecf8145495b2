<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditPharmacy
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Me.lblPharmacyName = New System.Windows.Forms.Label()
    Me.PharmacyNumberLabel = New System.Windows.Forms.Label()
    Me.PharmacyAddress1Label = New System.Windows.Forms.Label()
    Me.PharmacyTownLabel = New System.Windows.Forms.Label()
    Me.PharmacyCountyLabel = New System.Windows.Forms.Label()
    Me.PharmacyPostCodeLabel = New System.Windows.Forms.Label()
    Me.mnuMain = New System.Windows.Forms.MainMenu()
    Me.mnuClose = New System.Windows.Forms.MenuItem()
    Me.TblPharmacyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.PharmacyNameTextBox = New System.Windows.Forms.TextBox()
    Me.PharmacyNumberTextBox = New System.Windows.Forms.TextBox()
    Me.PharmacyAddress1TextBox = New System.Windows.Forms.TextBox()
    Me.PharmacyAddress2TextBox = New System.Windows.Forms.TextBox()
    Me.PharmacyTownTextBox = New System.Windows.Forms.TextBox()
    Me.PharmacyCountyTextBox = New System.Windows.Forms.TextBox()
    Me.PharmacyPostCodeTextBox = New System.Windows.Forms.TextBox()
    Me.Panel1 = New System.Windows.Forms.Panel()
    Me.InputPanel1 = New Microsoft.WindowsCE.Forms.InputPanel()
    Me.Panel1.SuspendLayout()
    Me.SuspendLayout()
    '
    'lblPharmacyName
    '
    Me.lblPharmacyName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
    Me.lblPharmacyName.Location = New System.Drawing.Point(13, 11)
    Me.lblPharmacyName.Name = "lblPharmacyName"
    Me.lblPharmacyName.Size = New System.Drawing.Size(51, 22)
    Me.lblPharmacyName.Text = "Name"
    '
    'PharmacyNumberLabel
    '
    Me.PharmacyNumberLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
    Me.PharmacyNumberLabel.Location = New System.Drawing.Point(13, 174)
    Me.PharmacyNumberLabel.Name = "PharmacyNumberLabel"
    Me.PharmacyNumberLabel.Size = New System.Drawing.Size(78, 21)
    Me.PharmacyNumberLabel.Text = "Phone No."
    '
    'PharmacyAddress1Label
    '
    Me.PharmacyAddress1Label.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
    Me.PharmacyAddress1Label.Location = New System.Drawing.Point(13, 39)
    Me.PharmacyAddress1Label.Name = "PharmacyAddress1Label"
    Me.PharmacyAddress1Label.Size = New System.Drawing.Size(73, 21)
    Me.PharmacyAddress1Label.Text = "Address"
    '
    'PharmacyTownLabel
    '
    Me.PharmacyTownLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
    Me.PharmacyTownLabel.Location = New System.Drawing.Point(13, 93)
    Me.PharmacyTownLabel.Name = "PharmacyTownLabel"
    Me.PharmacyTownLabel.Size = New System.Drawing.Size(67, 21)
    Me.PharmacyTownLabel.Text = "Town"
    '
    'PharmacyCountyLabel
    '
    Me.PharmacyCountyLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
    Me.PharmacyCountyLabel.Location = New System.Drawing.Point(13, 120)
    Me.PharmacyCountyLabel.Name = "PharmacyCountyLabel"
    Me.PharmacyCountyLabel.Size = New System.Drawing.Size(78, 21)
    Me.PharmacyCountyLabel.Text = "County"
    '
    'PharmacyPostCodeLabel
    '
    Me.PharmacyPostCodeLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
    Me.PharmacyPostCodeLabel.Location = New System.Drawing.Point(13, 147)
    Me.PharmacyPostCodeLabel.Name = "PharmacyPostCodeLabel"
    Me.PharmacyPostCodeLabel.Size = New System.Drawing.Size(78, 21)
    Me.PharmacyPostCodeLabel.Text = "Post Code"
    '
    'mnuMain
    '
    Me.mnuMain.MenuItems.Add(Me.mnuClose)
    '
    'mnuClose
    '
    Me.mnuClose.Text = "Close"
    '
    'TblPharmacyBindingSource
    '
    Me.TblPharmacyBindingSource.DataMember = "tblPharmacy"
    Me.TblPharmacyBindingSource.DataSource = GetType(prjMedicalRecords.dsMedicalRecords)
    '
    'PharmacyNameTextBox
    '
    Me.PharmacyNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPharmacyBindingSource, "PharmacyName", True))
    Me.PharmacyNameTextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
    Me.PharmacyNameTextBox.Location = New System.Drawing.Point(115, 12)
    Me.PharmacyNameTextBox.Name = "PharmacyNameTextBox"
    Me.PharmacyNameTextBox.Size = New System.Drawing.Size(100, 26)
    Me.PharmacyNameTextBox.TabIndex = 1
    '
    'PharmacyNumberTextBox
    '
    Me.PharmacyNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPharmacyBindingSource, "PharmacyNumber", True))
    Me.PharmacyNumberTextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
    Me.PharmacyNumberTextBox.Location = New System.Drawing.Point(115, 174)
    Me.PharmacyNumberTextBox.Name = "PharmacyNumberTextBox"
    Me.PharmacyNumberTextBox.Size = New System.Drawing.Size(100, 26)
    Me.PharmacyNumberTextBox.TabIndex = 3
    '
    'PharmacyAddress1TextBox
    '
    Me.PharmacyAddress1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPharmacyBindingSource, "PharmacyAddress1", True))
    Me.PharmacyAddress1TextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
    Me.PharmacyAddress1TextBox.Location = New System.Drawing.Point(115, 39)
    Me.PharmacyAddress1TextBox.Name = "PharmacyAddress1TextBox"
    Me.PharmacyAddress1TextBox.Size = New System.Drawing.Size(100, 26)
    Me.PharmacyAddress1TextBox.TabIndex = 5
    '
    'PharmacyAddress2TextBox
    '
    Me.PharmacyAddress2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPharmacyBindingSource, "PharmacyAddress2", True))
    Me.PharmacyAddress2TextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
    Me.PharmacyAddress2TextBox.Location = New System.Drawing.Point(115, 66)
    Me.PharmacyAddress2TextBox.Name = "PharmacyAddress2TextBox"
    Me.PharmacyAddress2TextBox.Size = New System.Drawing.Size(100, 26)
    Me.PharmacyAddress2TextBox.TabIndex = 7
    '
    'PharmacyTownTextBox
    '
    Me.PharmacyTownTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPharmacyBindingSource, "PharmacyTown", True))
    Me.PharmacyTownTextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
    Me.PharmacyTownTextBox.Location = New System.Drawing.Point(115, 93)
    Me.PharmacyTownTextBox.Name = "PharmacyTownTextBox"
    Me.PharmacyTownTextBox.Size = New System.Drawing.Size(100, 26)
    Me.PharmacyTownTextBox.TabIndex = 9
    '
    'PharmacyCountyTextBox
    '
    Me.PharmacyCountyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPharmacyBindingSource, "PharmacyCounty", True))
    Me.PharmacyCountyTextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
    Me.PharmacyCountyTextBox.Location = New System.Drawing.Point(115, 120)
    Me.PharmacyCountyTextBox.Name = "PharmacyCountyTextBox"
    Me.PharmacyCountyTextBox.Size = New System.Drawing.Size(100, 26)
    Me.PharmacyCountyTextBox.TabIndex = 11
    '
    'PharmacyPostCodeTextBox
    '
    Me.PharmacyPostCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPharmacyBindingSource, "PharmacyPostCode", True))
    Me.PharmacyPostCodeTextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
    Me.PharmacyPostCodeTextBox.Location = New System.Drawing.Point(115, 147)
    Me.PharmacyPostCodeTextBox.Name = "PharmacyPostCodeTextBox"
    Me.PharmacyPostCodeTextBox.Size = New System.Drawing.Size(100, 26)
    Me.PharmacyPostCodeTextBox.TabIndex = 13
    '
    'Panel1
    '
    Me.Panel1.AutoScroll = True
    Me.Panel1.Controls.Add(Me.PharmacyPostCodeTextBox)
    Me.Panel1.Controls.Add(Me.lblPharmacyName)
    Me.Panel1.Controls.Add(Me.PharmacyPostCodeLabel)
    Me.Panel1.Controls.Add(Me.PharmacyNameTextBox)
    Me.Panel1.Controls.Add(Me.PharmacyCountyTextBox)
    Me.Panel1.Controls.Add(Me.PharmacyNumberLabel)
    Me.Panel1.Controls.Add(Me.PharmacyCountyLabel)
    Me.Panel1.Controls.Add(Me.PharmacyNumberTextBox)
    Me.Panel1.Controls.Add(Me.PharmacyTownTextBox)
    Me.Panel1.Controls.Add(Me.PharmacyAddress1Label)
    Me.Panel1.Controls.Add(Me.PharmacyTownLabel)
    Me.Panel1.Controls.Add(Me.PharmacyAddress1TextBox)
    Me.Panel1.Controls.Add(Me.PharmacyAddress2TextBox)
    Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Panel1.Location = New System.Drawing.Point(0, 0)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(240, 219)
    '
    'InputPanel1
    '
    '
    'frmEditPharmacy
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
    Me.AutoScroll = True
    Me.ClientSize = New System.Drawing.Size(240, 268)
    Me.ControlBox = False
    Me.Controls.Add(Me.Panel1)
    Me.Menu = Me.mnuMain
    Me.MinimizeBox = False
    Me.Name = "frmEditPharmacy"
    Me.Text = "Edit Pharmacy"
    Me.Panel1.ResumeLayout(False)
    Me.ResumeLayout(False)

  End Sub
  Private mnuMain As System.Windows.Forms.MainMenu
  Friend WithEvents TblPharmacyBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents PharmacyNameTextBox As System.Windows.Forms.TextBox
  Friend WithEvents PharmacyNumberTextBox As System.Windows.Forms.TextBox
  Friend WithEvents PharmacyAddress1TextBox As System.Windows.Forms.TextBox
  Friend WithEvents PharmacyAddress2TextBox As System.Windows.Forms.TextBox
  Friend WithEvents PharmacyTownTextBox As System.Windows.Forms.TextBox
  Friend WithEvents PharmacyCountyTextBox As System.Windows.Forms.TextBox
  Friend WithEvents PharmacyPostCodeTextBox As System.Windows.Forms.TextBox
  Friend WithEvents Panel1 As System.Windows.Forms.Panel
  Friend WithEvents lblPharmacyName As System.Windows.Forms.Label
  Friend WithEvents PharmacyNumberLabel As System.Windows.Forms.Label
  Friend WithEvents PharmacyAddress1Label As System.Windows.Forms.Label
  Friend WithEvents PharmacyTownLabel As System.Windows.Forms.Label
  Friend WithEvents PharmacyCountyLabel As System.Windows.Forms.Label
  Friend WithEvents PharmacyPostCodeLabel As System.Windows.Forms.Label
  Friend WithEvents mnuClose As System.Windows.Forms.MenuItem
  Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel
End Class
