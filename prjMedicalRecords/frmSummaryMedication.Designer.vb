<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSummaryMedication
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
        Me.TblMedicationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MedicationTitleLabel = New System.Windows.Forms.Label
        Me.MedicationStrengthLabel = New System.Windows.Forms.Label
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuClose = New System.Windows.Forms.MenuItem
        Me.mnuEdit = New System.Windows.Forms.MenuItem
        Me.MedicationTitleLabel1 = New System.Windows.Forms.Label
        Me.MedicationStrengthLabel1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'TblMedicationBindingSource
        '
        Me.TblMedicationBindingSource.DataMember = "tblMedication"
        Me.TblMedicationBindingSource.DataSource = GetType(prjMedicalRecords.dsMedicalRecords)
        '
        'MedicationTitleLabel
        '
        Me.MedicationTitleLabel.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblMedicationBindingSource, "MedicationTitle", True))
        Me.MedicationTitleLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MedicationTitleLabel.Location = New System.Drawing.Point(4, 10)
        Me.MedicationTitleLabel.Name = "MedicationTitleLabel"
        Me.MedicationTitleLabel.Size = New System.Drawing.Size(72, 21)
        Me.MedicationTitleLabel.Text = "Title:"
        '
        'MedicationStrengthLabel
        '
        Me.MedicationStrengthLabel.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblMedicationBindingSource, "MedicationStrength", True))
        Me.MedicationStrengthLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MedicationStrengthLabel.Location = New System.Drawing.Point(4, 51)
        Me.MedicationStrengthLabel.Name = "MedicationStrengthLabel"
        Me.MedicationStrengthLabel.Size = New System.Drawing.Size(72, 21)
        Me.MedicationStrengthLabel.Text = "Strength:"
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
        'MedicationTitleLabel1
        '
        Me.MedicationTitleLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMedicationBindingSource, "MedicationTitle", True))
        Me.MedicationTitleLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblMedicationBindingSource, "MedicationTitle", True))
        Me.MedicationTitleLabel1.Location = New System.Drawing.Point(99, 10)
        Me.MedicationTitleLabel1.Name = "MedicationTitleLabel1"
        Me.MedicationTitleLabel1.Size = New System.Drawing.Size(138, 20)
        '
        'MedicationStrengthLabel1
        '
        Me.MedicationStrengthLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMedicationBindingSource, "MedicationStrength", True))
        Me.MedicationStrengthLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.TblMedicationBindingSource, "MedicationStrength", True))
        Me.MedicationStrengthLabel1.Location = New System.Drawing.Point(99, 51)
        Me.MedicationStrengthLabel1.Name = "MedicationStrengthLabel1"
        Me.MedicationStrengthLabel1.Size = New System.Drawing.Size(138, 20)
        '
        'frmSummaryMedication
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.ControlBox = False
        Me.Controls.Add(Me.MedicationStrengthLabel1)
        Me.Controls.Add(Me.MedicationStrengthLabel)
        Me.Controls.Add(Me.MedicationTitleLabel1)
        Me.Controls.Add(Me.MedicationTitleLabel)
        Me.Menu = Me.mainMenu1
        Me.MinimizeBox = False
        Me.Name = "frmSummaryMedication"
        Me.Text = "Medication Summary"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents mnuClose As System.Windows.Forms.MenuItem
    Friend WithEvents TblMedicationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MedicationTitleLabel1 As System.Windows.Forms.Label
    Friend WithEvents MedicationStrengthLabel1 As System.Windows.Forms.Label
    Friend WithEvents MedicationTitleLabel As System.Windows.Forms.Label
    Friend WithEvents MedicationStrengthLabel As System.Windows.Forms.Label
    Friend WithEvents mnuEdit As System.Windows.Forms.MenuItem
End Class
