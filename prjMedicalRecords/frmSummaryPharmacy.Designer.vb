<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSummaryPharmacy
    Inherits System.Windows.Forms.Form

    Friend WithEvents TblPharmacyBindingSource As System.Windows.Forms.BindingSource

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
        Me.TblPharmacyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.mnuMain = New System.Windows.Forms.MainMenu
        Me.mnuClose = New System.Windows.Forms.MenuItem
        Me.mnuEdit = New System.Windows.Forms.MenuItem
        Me.PharmacyIDLabel1 = New System.Windows.Forms.Label
        Me.InputPanel1 = New Microsoft.WindowsCE.Forms.InputPanel
        Me.PharmacyNameLabel1 = New System.Windows.Forms.Label
        Me.PharmacyNumberLabel1 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.PharmacyPostCodeLabel1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.PharmacyCountyLabel1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.PharmacyAddress1Label1 = New System.Windows.Forms.Label
        Me.PharmacyTownLabel1 = New System.Windows.Forms.Label
        Me.lblPharmacyName = New System.Windows.Forms.Label
        Me.PharmacyAddress2Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'TblPharmacyBindingSource
        '
        Me.TblPharmacyBindingSource.DataMember = "tblPharmacy"
        Me.TblPharmacyBindingSource.DataSource = GetType(prjMedicalRecords.dsMedicalRecords)
        '
        'mnuMain
        '
        Me.mnuMain.MenuItems.Add(Me.mnuClose)
        Me.mnuMain.MenuItems.Add(Me.mnuEdit)
        '
        'mnuClose
        '
        Me.mnuClose.Text = "Close"
        '
        'mnuEdit
        '
        Me.mnuEdit.Text = "Edit"
        '
        'PharmacyIDLabel1
        '
        Me.PharmacyIDLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPharmacyBindingSource, "PharmacyID", True))
        Me.PharmacyIDLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblPharmacyBindingSource, "PharmacyID", True))
        Me.PharmacyIDLabel1.Location = New System.Drawing.Point(120, 223)
        Me.PharmacyIDLabel1.Name = "PharmacyIDLabel1"
        Me.PharmacyIDLabel1.Size = New System.Drawing.Size(103, 20)
        Me.PharmacyIDLabel1.Visible = False
        '
        'PharmacyNameLabel1
        '
        Me.PharmacyNameLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPharmacyBindingSource, "PharmacyName", True))
        Me.PharmacyNameLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblPharmacyBindingSource, "PharmacyName", True))
        Me.PharmacyNameLabel1.Location = New System.Drawing.Point(97, 20)
        Me.PharmacyNameLabel1.Name = "PharmacyNameLabel1"
        Me.PharmacyNameLabel1.Size = New System.Drawing.Size(137, 20)
        '
        'PharmacyNumberLabel1
        '
        Me.PharmacyNumberLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPharmacyBindingSource, "PharmacyNumber", True))
        Me.PharmacyNumberLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblPharmacyBindingSource, "PharmacyNumber", True))
        Me.PharmacyNumberLabel1.Location = New System.Drawing.Point(97, 177)
        Me.PharmacyNumberLabel1.Name = "PharmacyNumberLabel1"
        Me.PharmacyNumberLabel1.Size = New System.Drawing.Size(137, 20)
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(13, 156)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 21)
        Me.Label1.Text = "Post Code"
        '
        'PharmacyPostCodeLabel1
        '
        Me.PharmacyPostCodeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPharmacyBindingSource, "PharmacyPostCode", True))
        Me.PharmacyPostCodeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblPharmacyBindingSource, "PharmacyPostCode", True))
        Me.PharmacyPostCodeLabel1.Location = New System.Drawing.Point(97, 157)
        Me.PharmacyPostCodeLabel1.Name = "PharmacyPostCodeLabel1"
        Me.PharmacyPostCodeLabel1.Size = New System.Drawing.Size(137, 20)
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(13, 129)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 21)
        Me.Label2.Text = "County"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(13, 102)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 21)
        Me.Label3.Text = "Town"
        '
        'PharmacyCountyLabel1
        '
        Me.PharmacyCountyLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPharmacyBindingSource, "PharmacyCounty", True))
        Me.PharmacyCountyLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblPharmacyBindingSource, "PharmacyCounty", True))
        Me.PharmacyCountyLabel1.Location = New System.Drawing.Point(97, 130)
        Me.PharmacyCountyLabel1.Name = "PharmacyCountyLabel1"
        Me.PharmacyCountyLabel1.Size = New System.Drawing.Size(137, 20)
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(13, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 21)
        Me.Label4.Text = "Address"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(13, 183)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(78, 21)
        Me.Label5.Text = "Phone No."
        '
        'PharmacyAddress1Label1
        '
        Me.PharmacyAddress1Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPharmacyBindingSource, "PharmacyAddress1", True))
        Me.PharmacyAddress1Label1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblPharmacyBindingSource, "PharmacyAddress1", True))
        Me.PharmacyAddress1Label1.Location = New System.Drawing.Point(97, 48)
        Me.PharmacyAddress1Label1.Name = "PharmacyAddress1Label1"
        Me.PharmacyAddress1Label1.Size = New System.Drawing.Size(137, 20)
        '
        'PharmacyTownLabel1
        '
        Me.PharmacyTownLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPharmacyBindingSource, "PharmacyTown", True))
        Me.PharmacyTownLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblPharmacyBindingSource, "PharmacyTown", True))
        Me.PharmacyTownLabel1.Location = New System.Drawing.Point(97, 103)
        Me.PharmacyTownLabel1.Name = "PharmacyTownLabel1"
        Me.PharmacyTownLabel1.Size = New System.Drawing.Size(137, 20)
        '
        'lblPharmacyName
        '
        Me.lblPharmacyName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblPharmacyName.Location = New System.Drawing.Point(13, 20)
        Me.lblPharmacyName.Name = "lblPharmacyName"
        Me.lblPharmacyName.Size = New System.Drawing.Size(51, 22)
        Me.lblPharmacyName.Text = "Name"
        '
        'PharmacyAddress2Label1
        '
        Me.PharmacyAddress2Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPharmacyBindingSource, "PharmacyAddress2", True))
        Me.PharmacyAddress2Label1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblPharmacyBindingSource, "PharmacyAddress2", True))
        Me.PharmacyAddress2Label1.Location = New System.Drawing.Point(97, 69)
        Me.PharmacyAddress2Label1.Name = "PharmacyAddress2Label1"
        Me.PharmacyAddress2Label1.Size = New System.Drawing.Size(137, 20)
        '
        'frmSummaryPharmacy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.ControlBox = False
        Me.Controls.Add(Me.PharmacyNameLabel1)
        Me.Controls.Add(Me.PharmacyNumberLabel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PharmacyPostCodeLabel1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PharmacyCountyLabel1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PharmacyAddress1Label1)
        Me.Controls.Add(Me.PharmacyTownLabel1)
        Me.Controls.Add(Me.lblPharmacyName)
        Me.Controls.Add(Me.PharmacyAddress2Label1)
        Me.Controls.Add(Me.PharmacyIDLabel1)
        Me.Menu = Me.mnuMain
        Me.MinimizeBox = False
        Me.Name = "frmSummaryPharmacy"
        Me.Text = "Pharmacy Summary"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PharmacyIDLabel1 As System.Windows.Forms.Label
    Friend WithEvents mnuClose As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEdit As System.Windows.Forms.MenuItem
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel
    Friend WithEvents PharmacyNameLabel1 As System.Windows.Forms.Label
    Friend WithEvents PharmacyNumberLabel1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PharmacyPostCodeLabel1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PharmacyCountyLabel1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PharmacyAddress1Label1 As System.Windows.Forms.Label
    Friend WithEvents PharmacyTownLabel1 As System.Windows.Forms.Label
    Friend WithEvents lblPharmacyName As System.Windows.Forms.Label
    Friend WithEvents PharmacyAddress2Label1 As System.Windows.Forms.Label
End Class
