<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddPharmacy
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
        Me.txtPharmacyName = New System.Windows.Forms.TextBox
        Me.txtPharmacyAddress1 = New System.Windows.Forms.TextBox
        Me.txtPharmacyAddress2 = New System.Windows.Forms.TextBox
        Me.txtPharmacyTown = New System.Windows.Forms.TextBox
        Me.txtPharmacyCounty = New System.Windows.Forms.TextBox
        Me.txtPharmacyPostCode = New System.Windows.Forms.TextBox
        Me.txtPharmacyPhone = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.DsMedicalRecords = New prjMedicalRecords.dsMedicalRecords
        Me.TblPharmacyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblPharmacyTableAdapter = New prjMedicalRecords.dsMedicalRecordsTableAdapters.tblPharmacyTableAdapter
        Me.InputPanel1 = New Microsoft.WindowsCE.Forms.InputPanel
        Me.Panel1 = New System.Windows.Forms.Panel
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
        'txtPharmacyName
        '
        Me.txtPharmacyName.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.txtPharmacyName.Location = New System.Drawing.Point(81, 9)
        Me.txtPharmacyName.Name = "txtPharmacyName"
        Me.txtPharmacyName.Size = New System.Drawing.Size(132, 26)
        Me.txtPharmacyName.TabIndex = 19
        Me.txtPharmacyName.Text = "TextBox1"
        '
        'txtPharmacyAddress1
        '
        Me.txtPharmacyAddress1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.txtPharmacyAddress1.Location = New System.Drawing.Point(81, 36)
        Me.txtPharmacyAddress1.Name = "txtPharmacyAddress1"
        Me.txtPharmacyAddress1.Size = New System.Drawing.Size(132, 26)
        Me.txtPharmacyAddress1.TabIndex = 21
        Me.txtPharmacyAddress1.Text = "TextBox1"
        '
        'txtPharmacyAddress2
        '
        Me.txtPharmacyAddress2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.txtPharmacyAddress2.Location = New System.Drawing.Point(81, 63)
        Me.txtPharmacyAddress2.Name = "txtPharmacyAddress2"
        Me.txtPharmacyAddress2.Size = New System.Drawing.Size(132, 26)
        Me.txtPharmacyAddress2.TabIndex = 22
        Me.txtPharmacyAddress2.Text = "TextBox1"
        '
        'txtPharmacyTown
        '
        Me.txtPharmacyTown.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.txtPharmacyTown.Location = New System.Drawing.Point(81, 90)
        Me.txtPharmacyTown.Name = "txtPharmacyTown"
        Me.txtPharmacyTown.Size = New System.Drawing.Size(132, 26)
        Me.txtPharmacyTown.TabIndex = 23
        Me.txtPharmacyTown.Text = "TextBox1"
        '
        'txtPharmacyCounty
        '
        Me.txtPharmacyCounty.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.txtPharmacyCounty.Location = New System.Drawing.Point(81, 117)
        Me.txtPharmacyCounty.Name = "txtPharmacyCounty"
        Me.txtPharmacyCounty.Size = New System.Drawing.Size(132, 26)
        Me.txtPharmacyCounty.TabIndex = 24
        Me.txtPharmacyCounty.Text = "TextBox1"
        '
        'txtPharmacyPostCode
        '
        Me.txtPharmacyPostCode.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.txtPharmacyPostCode.Location = New System.Drawing.Point(81, 144)
        Me.txtPharmacyPostCode.Name = "txtPharmacyPostCode"
        Me.txtPharmacyPostCode.Size = New System.Drawing.Size(132, 26)
        Me.txtPharmacyPostCode.TabIndex = 25
        Me.txtPharmacyPostCode.Text = "TextBox1"
        '
        'txtPharmacyPhone
        '
        Me.txtPharmacyPhone.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.txtPharmacyPhone.Location = New System.Drawing.Point(81, 171)
        Me.txtPharmacyPhone.Name = "txtPharmacyPhone"
        Me.txtPharmacyPhone.Size = New System.Drawing.Size(133, 26)
        Me.txtPharmacyPhone.TabIndex = 26
        Me.txtPharmacyPhone.Text = "TextBox1"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(3, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 21)
        Me.Label1.Text = "Name"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(3, 144)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 21)
        Me.Label2.Text = "Post Code"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(3, 117)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 21)
        Me.Label3.Text = "County"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(3, 90)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 21)
        Me.Label4.Text = "City"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(3, 36)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 21)
        Me.Label6.Text = "Address"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.Location = New System.Drawing.Point(3, 171)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 21)
        Me.Label8.Text = "Phone No"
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
        'TblPharmacyTableAdapter
        '
        Me.TblPharmacyTableAdapter.ClearBeforeFill = True
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.txtPharmacyName)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.txtPharmacyAddress1)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txtPharmacyAddress2)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.txtPharmacyTown)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.txtPharmacyCounty)
        Me.Panel1.Controls.Add(Me.txtPharmacyPostCode)
        Me.Panel1.Controls.Add(Me.txtPharmacyPhone)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(240, 265)
        '
        'frmAddPharmacy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Menu = Me.mnuMain
        Me.Name = "frmAddPharmacy"
        Me.Text = "Pharmacy Details"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents mnuClose As System.Windows.Forms.MenuItem
    Friend WithEvents txtPharmacyName As System.Windows.Forms.TextBox
    Friend WithEvents txtPharmacyAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPharmacyAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPharmacyTown As System.Windows.Forms.TextBox
    Friend WithEvents txtPharmacyCounty As System.Windows.Forms.TextBox
    Friend WithEvents txtPharmacyPostCode As System.Windows.Forms.TextBox
    Friend WithEvents txtPharmacyPhone As System.Windows.Forms.TextBox
    Friend WithEvents mnuCancel As System.Windows.Forms.MenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DsMedicalRecords As prjMedicalRecords.dsMedicalRecords
    Friend WithEvents TblPharmacyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblPharmacyTableAdapter As prjMedicalRecords.dsMedicalRecordsTableAdapters.tblPharmacyTableAdapter
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
