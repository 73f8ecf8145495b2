<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSummaryDoctor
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
        Me.TblDoctorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DoctorNameLabel = New System.Windows.Forms.Label
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuClose = New System.Windows.Forms.MenuItem
        Me.mnuEdit = New System.Windows.Forms.MenuItem
        Me.DoctorNameLabel1 = New System.Windows.Forms.Label
        Me.TblDoctorTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMedicalRecords = New prjMedicalRecords.dsMedicalRecords
        CType(Me.TblDoctorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblDoctorTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMedicalRecords, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TblDoctorBindingSource
        '
        Me.TblDoctorBindingSource.DataMember = "tblDoctor"
        Me.TblDoctorBindingSource.DataSource = GetType(prjMedicalRecords.dsMedicalRecords)
        '
        'DoctorNameLabel
        '
        Me.DoctorNameLabel.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblDoctorBindingSource, "DoctorName", True))
        Me.DoctorNameLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.DoctorNameLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DoctorNameLabel.Location = New System.Drawing.Point(0, 0)
        Me.DoctorNameLabel.Name = "DoctorNameLabel"
        Me.DoctorNameLabel.Size = New System.Drawing.Size(240, 21)
        Me.DoctorNameLabel.Text = "Name:"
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
        'DoctorNameLabel1
        '
        Me.DoctorNameLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblDoctorBindingSource, "DoctorName", True))
        Me.DoctorNameLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblDoctorBindingSource, "DoctorName", True))
        Me.DoctorNameLabel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.DoctorNameLabel1.Location = New System.Drawing.Point(0, 21)
        Me.DoctorNameLabel1.Name = "DoctorNameLabel1"
        Me.DoctorNameLabel1.Size = New System.Drawing.Size(240, 20)
        '
        'TblDoctorTypeBindingSource
        '
        Me.TblDoctorTypeBindingSource.DataMember = "tblDoctorType"
        Me.TblDoctorTypeBindingSource.DataSource = Me.DsMedicalRecords
        '
        'DsMedicalRecords
        '
        Me.DsMedicalRecords.DataSetName = "dsMedicalRecords"
        Me.DsMedicalRecords.Prefix = ""
        Me.DsMedicalRecords.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'frmSummaryDoctor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.ControlBox = False
        Me.Controls.Add(Me.DoctorNameLabel1)
        Me.Controls.Add(Me.DoctorNameLabel)
        Me.Menu = Me.mainMenu1
        Me.MinimizeBox = False
        Me.Name = "frmSummaryDoctor"
        Me.Text = "Doctor Summary"
        CType(Me.TblDoctorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblDoctorTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMedicalRecords, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents mnuClose As System.Windows.Forms.MenuItem
    Friend WithEvents TblDoctorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DoctorNameLabel1 As System.Windows.Forms.Label
    Friend WithEvents DoctorNameLabel As System.Windows.Forms.Label
    Friend WithEvents mnuEdit As System.Windows.Forms.MenuItem
    Friend WithEvents DsMedicalRecords As prjMedicalRecords.dsMedicalRecords
    Friend WithEvents TblDoctorTypeBindingSource As System.Windows.Forms.BindingSource
End Class
