<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditDoctor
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
        Me.DoctorNameLabel = New System.Windows.Forms.Label
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuClose = New System.Windows.Forms.MenuItem
        Me.TblDoctorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DoctorNameTextBox = New System.Windows.Forms.TextBox
        Me.DsMedicalRecords = New prjMedicalRecords.dsMedicalRecords
        Me.InputPanel1 = New Microsoft.WindowsCE.Forms.InputPanel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DoctorNameLabel
        '
        Me.DoctorNameLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DoctorNameLabel.Location = New System.Drawing.Point(5, 11)
        Me.DoctorNameLabel.Name = "DoctorNameLabel"
        Me.DoctorNameLabel.Size = New System.Drawing.Size(52, 21)
        Me.DoctorNameLabel.Text = "Name:"
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.mnuClose)
        '
        'mnuClose
        '
        Me.mnuClose.Text = "Close"
        '
        'TblDoctorBindingSource
        '
        Me.TblDoctorBindingSource.DataMember = "tblDoctor"
        Me.TblDoctorBindingSource.DataSource = GetType(prjMedicalRecords.dsMedicalRecords)
        '
        'DoctorNameTextBox
        '
        Me.DoctorNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblDoctorBindingSource, "DoctorName", True))
        Me.DoctorNameTextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.DoctorNameTextBox.Location = New System.Drawing.Point(63, 12)
        Me.DoctorNameTextBox.Name = "DoctorNameTextBox"
        Me.DoctorNameTextBox.Size = New System.Drawing.Size(174, 26)
        Me.DoctorNameTextBox.TabIndex = 1
        '
        'DsMedicalRecords
        '
        Me.DsMedicalRecords.DataSetName = "dsMedicalRecords"
        Me.DsMedicalRecords.Prefix = ""
        Me.DsMedicalRecords.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.DoctorNameTextBox)
        Me.Panel1.Controls.Add(Me.DoctorNameLabel)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(240, 99)
        '
        'frmEditDoctor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Menu = Me.mainMenu1
        Me.MinimizeBox = False
        Me.Name = "frmEditDoctor"
        Me.Text = "Edit Doctor"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TblDoctorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DoctorNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DoctorNameLabel As System.Windows.Forms.Label
    Friend WithEvents DsMedicalRecords As prjMedicalRecords.dsMedicalRecords
    Friend WithEvents mnuClose As System.Windows.Forms.MenuItem
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
