<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSummarySurgery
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
        Me.TblSurgeryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SurgeryNameLabel = New System.Windows.Forms.Label
        Me.SurgeryPhoneLabel = New System.Windows.Forms.Label
        Me.SurgeryAddress1Label = New System.Windows.Forms.Label
        Me.SurgeryTownLabel = New System.Windows.Forms.Label
        Me.SurgeryCountyLabel = New System.Windows.Forms.Label
        Me.SurgeryAltPhoneLabel = New System.Windows.Forms.Label
        Me.SurgeryPostCodeLabel = New System.Windows.Forms.Label
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuClose = New System.Windows.Forms.MenuItem
        Me.mnuEdit = New System.Windows.Forms.MenuItem
        Me.SurgeryNameLabel1 = New System.Windows.Forms.Label
        Me.SurgeryPhoneLabel1 = New System.Windows.Forms.Label
        Me.SurgeryAddress1Label1 = New System.Windows.Forms.Label
        Me.SurgeryAddress2Label1 = New System.Windows.Forms.Label
        Me.SurgeryTownLabel1 = New System.Windows.Forms.Label
        Me.SurgeryCountyLabel1 = New System.Windows.Forms.Label
        Me.SurgeryAltPhoneLabel1 = New System.Windows.Forms.Label
        Me.SurgeryPostCodeLabel1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'TblSurgeryBindingSource
        '
        Me.TblSurgeryBindingSource.DataMember = "tblSurgery"
        Me.TblSurgeryBindingSource.DataSource = GetType(prjMedicalRecords.dsMedicalRecords)
        '
        'SurgeryNameLabel
        '
        Me.SurgeryNameLabel.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblSurgeryBindingSource, "SurgeryName", True))
        Me.SurgeryNameLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SurgeryNameLabel.Location = New System.Drawing.Point(0, 10)
        Me.SurgeryNameLabel.Name = "SurgeryNameLabel"
        Me.SurgeryNameLabel.Size = New System.Drawing.Size(227, 21)
        Me.SurgeryNameLabel.Text = "Name:"
        '
        'SurgeryPhoneLabel
        '
        Me.SurgeryPhoneLabel.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblSurgeryBindingSource, "SurgeryPhone", True))
        Me.SurgeryPhoneLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SurgeryPhoneLabel.Location = New System.Drawing.Point(3, 128)
        Me.SurgeryPhoneLabel.Name = "SurgeryPhoneLabel"
        Me.SurgeryPhoneLabel.Size = New System.Drawing.Size(74, 21)
        Me.SurgeryPhoneLabel.Text = "Phone:"
        '
        'SurgeryAddress1Label
        '
        Me.SurgeryAddress1Label.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblSurgeryBindingSource, "SurgeryAddress1", True))
        Me.SurgeryAddress1Label.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SurgeryAddress1Label.Location = New System.Drawing.Point(0, 29)
        Me.SurgeryAddress1Label.Name = "SurgeryAddress1Label"
        Me.SurgeryAddress1Label.Size = New System.Drawing.Size(74, 21)
        Me.SurgeryAddress1Label.Text = "Address:"
        '
        'SurgeryTownLabel
        '
        Me.SurgeryTownLabel.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblSurgeryBindingSource, "SurgeryTown", True))
        Me.SurgeryTownLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SurgeryTownLabel.Location = New System.Drawing.Point(3, 69)
        Me.SurgeryTownLabel.Name = "SurgeryTownLabel"
        Me.SurgeryTownLabel.Size = New System.Drawing.Size(74, 21)
        Me.SurgeryTownLabel.Text = "Town:"
        '
        'SurgeryCountyLabel
        '
        Me.SurgeryCountyLabel.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblSurgeryBindingSource, "SurgeryCounty", True))
        Me.SurgeryCountyLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SurgeryCountyLabel.Location = New System.Drawing.Point(3, 89)
        Me.SurgeryCountyLabel.Name = "SurgeryCountyLabel"
        Me.SurgeryCountyLabel.Size = New System.Drawing.Size(74, 21)
        Me.SurgeryCountyLabel.Text = "County:"
        '
        'SurgeryAltPhoneLabel
        '
        Me.SurgeryAltPhoneLabel.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblSurgeryBindingSource, "SurgeryAltPhone", True))
        Me.SurgeryAltPhoneLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SurgeryAltPhoneLabel.Location = New System.Drawing.Point(3, 148)
        Me.SurgeryAltPhoneLabel.Name = "SurgeryAltPhoneLabel"
        Me.SurgeryAltPhoneLabel.Size = New System.Drawing.Size(74, 21)
        Me.SurgeryAltPhoneLabel.Text = "Alt Phone:"
        '
        'SurgeryPostCodeLabel
        '
        Me.SurgeryPostCodeLabel.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblSurgeryBindingSource, "SurgeryPostCode", True))
        Me.SurgeryPostCodeLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SurgeryPostCodeLabel.Location = New System.Drawing.Point(3, 110)
        Me.SurgeryPostCodeLabel.Name = "SurgeryPostCodeLabel"
        Me.SurgeryPostCodeLabel.Size = New System.Drawing.Size(74, 21)
        Me.SurgeryPostCodeLabel.Text = "Post Code:"
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.mnuClose)
        Me.mainMenu1.MenuItems.Add(Me.mnuEdit)
        '
        'mnuClose
        '
        Me.mnuClose.Text = "Close"
        '
        'mnuEdit
        '
        Me.mnuEdit.Text = "Edit"
        '
        'SurgeryNameLabel1
        '
        Me.SurgeryNameLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSurgeryBindingSource, "SurgeryName", True))
        Me.SurgeryNameLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblSurgeryBindingSource, "SurgeryName", True))
        Me.SurgeryNameLabel1.Location = New System.Drawing.Point(101, 10)
        Me.SurgeryNameLabel1.Name = "SurgeryNameLabel1"
        Me.SurgeryNameLabel1.Size = New System.Drawing.Size(126, 20)
        '
        'SurgeryPhoneLabel1
        '
        Me.SurgeryPhoneLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSurgeryBindingSource, "SurgeryPhone", True))
        Me.SurgeryPhoneLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblSurgeryBindingSource, "SurgeryPhone", True))
        Me.SurgeryPhoneLabel1.Location = New System.Drawing.Point(101, 129)
        Me.SurgeryPhoneLabel1.Name = "SurgeryPhoneLabel1"
        Me.SurgeryPhoneLabel1.Size = New System.Drawing.Size(126, 20)
        '
        'SurgeryAddress1Label1
        '
        Me.SurgeryAddress1Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSurgeryBindingSource, "SurgeryAddress1", True))
        Me.SurgeryAddress1Label1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblSurgeryBindingSource, "SurgeryAddress1", True))
        Me.SurgeryAddress1Label1.Location = New System.Drawing.Point(101, 29)
        Me.SurgeryAddress1Label1.Name = "SurgeryAddress1Label1"
        Me.SurgeryAddress1Label1.Size = New System.Drawing.Size(126, 20)
        '
        'SurgeryAddress2Label1
        '
        Me.SurgeryAddress2Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSurgeryBindingSource, "SurgeryAddress2", True))
        Me.SurgeryAddress2Label1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblSurgeryBindingSource, "SurgeryAddress2", True))
        Me.SurgeryAddress2Label1.Location = New System.Drawing.Point(101, 49)
        Me.SurgeryAddress2Label1.Name = "SurgeryAddress2Label1"
        Me.SurgeryAddress2Label1.Size = New System.Drawing.Size(126, 20)
        '
        'SurgeryTownLabel1
        '
        Me.SurgeryTownLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSurgeryBindingSource, "SurgeryTown", True))
        Me.SurgeryTownLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblSurgeryBindingSource, "SurgeryTown", True))
        Me.SurgeryTownLabel1.Location = New System.Drawing.Point(101, 69)
        Me.SurgeryTownLabel1.Name = "SurgeryTownLabel1"
        Me.SurgeryTownLabel1.Size = New System.Drawing.Size(126, 20)
        '
        'SurgeryCountyLabel1
        '
        Me.SurgeryCountyLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSurgeryBindingSource, "SurgeryCounty", True))
        Me.SurgeryCountyLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblSurgeryBindingSource, "SurgeryCounty", True))
        Me.SurgeryCountyLabel1.Location = New System.Drawing.Point(101, 89)
        Me.SurgeryCountyLabel1.Name = "SurgeryCountyLabel1"
        Me.SurgeryCountyLabel1.Size = New System.Drawing.Size(126, 20)
        '
        'SurgeryAltPhoneLabel1
        '
        Me.SurgeryAltPhoneLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSurgeryBindingSource, "SurgeryAltPhone", True))
        Me.SurgeryAltPhoneLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblSurgeryBindingSource, "SurgeryAltPhone", True))
        Me.SurgeryAltPhoneLabel1.Location = New System.Drawing.Point(101, 149)
        Me.SurgeryAltPhoneLabel1.Name = "SurgeryAltPhoneLabel1"
        Me.SurgeryAltPhoneLabel1.Size = New System.Drawing.Size(126, 20)
        '
        'SurgeryPostCodeLabel1
        '
        Me.SurgeryPostCodeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSurgeryBindingSource, "SurgeryPostCode", True))
        Me.SurgeryPostCodeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblSurgeryBindingSource, "SurgeryPostCode", True))
        Me.SurgeryPostCodeLabel1.Location = New System.Drawing.Point(101, 109)
        Me.SurgeryPostCodeLabel1.Name = "SurgeryPostCodeLabel1"
        Me.SurgeryPostCodeLabel1.Size = New System.Drawing.Size(126, 20)
        '
        'frmSummarySurgery
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.ControlBox = False
        Me.Controls.Add(Me.SurgeryPostCodeLabel1)
        Me.Controls.Add(Me.SurgeryPostCodeLabel)
        Me.Controls.Add(Me.SurgeryAltPhoneLabel1)
        Me.Controls.Add(Me.SurgeryAltPhoneLabel)
        Me.Controls.Add(Me.SurgeryCountyLabel1)
        Me.Controls.Add(Me.SurgeryCountyLabel)
        Me.Controls.Add(Me.SurgeryTownLabel1)
        Me.Controls.Add(Me.SurgeryTownLabel)
        Me.Controls.Add(Me.SurgeryAddress2Label1)
        Me.Controls.Add(Me.SurgeryAddress1Label1)
        Me.Controls.Add(Me.SurgeryAddress1Label)
        Me.Controls.Add(Me.SurgeryPhoneLabel1)
        Me.Controls.Add(Me.SurgeryPhoneLabel)
        Me.Controls.Add(Me.SurgeryNameLabel1)
        Me.Controls.Add(Me.SurgeryNameLabel)
        Me.Menu = Me.mainMenu1
        Me.MinimizeBox = False
        Me.Name = "frmSummarySurgery"
        Me.Text = "Surgery Summary"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents mnuClose As System.Windows.Forms.MenuItem
    Friend WithEvents TblSurgeryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SurgeryNameLabel1 As System.Windows.Forms.Label
    Friend WithEvents SurgeryPhoneLabel1 As System.Windows.Forms.Label
    Friend WithEvents SurgeryAddress1Label1 As System.Windows.Forms.Label
    Friend WithEvents SurgeryAddress2Label1 As System.Windows.Forms.Label
    Friend WithEvents SurgeryTownLabel1 As System.Windows.Forms.Label
    Friend WithEvents SurgeryCountyLabel1 As System.Windows.Forms.Label
    Friend WithEvents SurgeryAltPhoneLabel1 As System.Windows.Forms.Label
    Friend WithEvents SurgeryPostCodeLabel1 As System.Windows.Forms.Label
    Friend WithEvents SurgeryNameLabel As System.Windows.Forms.Label
    Friend WithEvents SurgeryPhoneLabel As System.Windows.Forms.Label
    Friend WithEvents SurgeryAddress1Label As System.Windows.Forms.Label
    Friend WithEvents SurgeryTownLabel As System.Windows.Forms.Label
    Friend WithEvents SurgeryCountyLabel As System.Windows.Forms.Label
    Friend WithEvents SurgeryAltPhoneLabel As System.Windows.Forms.Label
    Friend WithEvents SurgeryPostCodeLabel As System.Windows.Forms.Label
    Friend WithEvents mnuEdit As System.Windows.Forms.MenuItem
End Class
