<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddSurgery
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
        Me.txtSurgeryName = New System.Windows.Forms.TextBox
        Me.txtSurgeryAddress1 = New System.Windows.Forms.TextBox
        Me.txtSurgeryAddress2 = New System.Windows.Forms.TextBox
        Me.txtSurgeryTown = New System.Windows.Forms.TextBox
        Me.txtSurgeryCounty = New System.Windows.Forms.TextBox
        Me.txtSurgeryPostCode = New System.Windows.Forms.TextBox
        Me.txtSurgeryPhone = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TblSurgeryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMedicalRecords = New prjMedicalRecords.dsMedicalRecords
        Me.TblSurgeryTableAdapter = New prjMedicalRecords.dsMedicalRecordsTableAdapters.tblSurgeryTableAdapter
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtSurgeryAltPhone = New System.Windows.Forms.TextBox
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
        'txtSurgeryName
        '
        Me.txtSurgeryName.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.txtSurgeryName.Location = New System.Drawing.Point(81, 9)
        Me.txtSurgeryName.Name = "txtSurgeryName"
        Me.txtSurgeryName.Size = New System.Drawing.Size(132, 26)
        Me.txtSurgeryName.TabIndex = 19
        Me.txtSurgeryName.Text = "TextBox1"
        '
        'txtSurgeryAddress1
        '
        Me.txtSurgeryAddress1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.txtSurgeryAddress1.Location = New System.Drawing.Point(81, 36)
        Me.txtSurgeryAddress1.Name = "txtSurgeryAddress1"
        Me.txtSurgeryAddress1.Size = New System.Drawing.Size(132, 26)
        Me.txtSurgeryAddress1.TabIndex = 21
        Me.txtSurgeryAddress1.Text = "TextBox1"
        '
        'txtSurgeryAddress2
        '
        Me.txtSurgeryAddress2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.txtSurgeryAddress2.Location = New System.Drawing.Point(81, 63)
        Me.txtSurgeryAddress2.Name = "txtSurgeryAddress2"
        Me.txtSurgeryAddress2.Size = New System.Drawing.Size(132, 26)
        Me.txtSurgeryAddress2.TabIndex = 22
        Me.txtSurgeryAddress2.Text = "TextBox1"
        '
        'txtSurgeryTown
        '
        Me.txtSurgeryTown.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.txtSurgeryTown.Location = New System.Drawing.Point(81, 90)
        Me.txtSurgeryTown.Name = "txtSurgeryTown"
        Me.txtSurgeryTown.Size = New System.Drawing.Size(132, 26)
        Me.txtSurgeryTown.TabIndex = 23
        Me.txtSurgeryTown.Text = "TextBox1"
        '
        'txtSurgeryCounty
        '
        Me.txtSurgeryCounty.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.txtSurgeryCounty.Location = New System.Drawing.Point(81, 117)
        Me.txtSurgeryCounty.Name = "txtSurgeryCounty"
        Me.txtSurgeryCounty.Size = New System.Drawing.Size(132, 26)
        Me.txtSurgeryCounty.TabIndex = 24
        Me.txtSurgeryCounty.Text = "TextBox1"
        '
        'txtSurgeryPostCode
        '
        Me.txtSurgeryPostCode.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.txtSurgeryPostCode.Location = New System.Drawing.Point(81, 144)
        Me.txtSurgeryPostCode.Name = "txtSurgeryPostCode"
        Me.txtSurgeryPostCode.Size = New System.Drawing.Size(132, 26)
        Me.txtSurgeryPostCode.TabIndex = 25
        Me.txtSurgeryPostCode.Text = "TextBox1"
        '
        'txtSurgeryPhone
        '
        Me.txtSurgeryPhone.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.txtSurgeryPhone.Location = New System.Drawing.Point(81, 171)
        Me.txtSurgeryPhone.Name = "txtSurgeryPhone"
        Me.txtSurgeryPhone.Size = New System.Drawing.Size(133, 26)
        Me.txtSurgeryPhone.TabIndex = 26
        Me.txtSurgeryPhone.Text = "TextBox1"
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
        'TblSurgeryBindingSource
        '
        Me.TblSurgeryBindingSource.DataMember = "tblSurgery"
        Me.TblSurgeryBindingSource.DataSource = Me.DsMedicalRecords
        '
        'DsMedicalRecords
        '
        Me.DsMedicalRecords.DataSetName = "dsMedicalRecords"
        Me.DsMedicalRecords.Prefix = ""
        Me.DsMedicalRecords.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblSurgeryTableAdapter
        '
        Me.TblSurgeryTableAdapter.ClearBeforeFill = True
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(3, 198)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 21)
        Me.Label5.Text = "Phone No"
        '
        'txtSurgeryAltPhone
        '
        Me.txtSurgeryAltPhone.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.txtSurgeryAltPhone.Location = New System.Drawing.Point(81, 198)
        Me.txtSurgeryAltPhone.Name = "txtSurgeryAltPhone"
        Me.txtSurgeryAltPhone.Size = New System.Drawing.Size(133, 26)
        Me.txtSurgeryAltPhone.TabIndex = 38
        Me.txtSurgeryAltPhone.Text = "TextBox1"
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txtSurgeryName)
        Me.Panel1.Controls.Add(Me.txtSurgeryAltPhone)
        Me.Panel1.Controls.Add(Me.txtSurgeryAddress1)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.txtSurgeryAddress2)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.txtSurgeryTown)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txtSurgeryCounty)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.txtSurgeryPostCode)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.txtSurgeryPhone)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(240, 265)
        '
        'frmAddSurgery
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Menu = Me.mnuMain
        Me.Name = "frmAddSurgery"
        Me.Text = "Surgery Details"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents mnuClose As System.Windows.Forms.MenuItem
    Friend WithEvents txtSurgeryName As System.Windows.Forms.TextBox
    Friend WithEvents txtSurgeryAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents txtSurgeryAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents txtSurgeryTown As System.Windows.Forms.TextBox
    Friend WithEvents txtSurgeryCounty As System.Windows.Forms.TextBox
    Friend WithEvents txtSurgeryPostCode As System.Windows.Forms.TextBox
    Friend WithEvents txtSurgeryPhone As System.Windows.Forms.TextBox
    Friend WithEvents mnuCancel As System.Windows.Forms.MenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TblSurgeryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsMedicalRecords As prjMedicalRecords.dsMedicalRecords
    Friend WithEvents TblSurgeryTableAdapter As prjMedicalRecords.dsMedicalRecordsTableAdapters.tblSurgeryTableAdapter
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtSurgeryAltPhone As System.Windows.Forms.TextBox
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
