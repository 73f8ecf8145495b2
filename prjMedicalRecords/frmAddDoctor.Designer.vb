<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddDoctor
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
        Me.txtDoctorName = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.DsMedicalRecords = New prjMedicalRecords.dsMedicalRecords
        Me.TblDoctorTableAdapter = New prjMedicalRecords.dsMedicalRecordsTableAdapters.tblDoctorTableAdapter
        Me.TblDoctorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        'txtDoctorName
        '
        Me.txtDoctorName.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.txtDoctorName.Location = New System.Drawing.Point(101, 9)
        Me.txtDoctorName.Name = "txtDoctorName"
        Me.txtDoctorName.Size = New System.Drawing.Size(112, 26)
        Me.txtDoctorName.TabIndex = 19
        Me.txtDoctorName.Text = "TextBox1"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(3, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 21)
        Me.Label1.Text = "Name"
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
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.txtDoctorName)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(240, 198)
        '
        'frmAddDoctor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Menu = Me.mnuMain
        Me.Name = "frmAddDoctor"
        Me.Text = "Doctor Details"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents mnuClose As System.Windows.Forms.MenuItem
    Friend WithEvents txtDoctorName As System.Windows.Forms.TextBox
    Friend WithEvents mnuCancel As System.Windows.Forms.MenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DsMedicalRecords As prjMedicalRecords.dsMedicalRecords
    Friend WithEvents TblDoctorTableAdapter As prjMedicalRecords.dsMedicalRecordsTableAdapters.tblDoctorTableAdapter
    Friend WithEvents TblDoctorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
