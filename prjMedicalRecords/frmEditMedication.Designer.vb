<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditMedication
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
        Me.MedicationTitleLabel = New System.Windows.Forms.Label
        Me.MedicationStrengthLabel = New System.Windows.Forms.Label
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuClose = New System.Windows.Forms.MenuItem
        Me.TblMedicationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MedicationTitleTextBox = New System.Windows.Forms.TextBox
        Me.MedicationStrengthTextBox = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.InputPanel1 = New Microsoft.WindowsCE.Forms.InputPanel
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MedicationTitleLabel
        '
        Me.MedicationTitleLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MedicationTitleLabel.Location = New System.Drawing.Point(5, 3)
        Me.MedicationTitleLabel.Name = "MedicationTitleLabel"
        Me.MedicationTitleLabel.Size = New System.Drawing.Size(50, 21)
        Me.MedicationTitleLabel.Text = "Title:"
        '
        'MedicationStrengthLabel
        '
        Me.MedicationStrengthLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MedicationStrengthLabel.Location = New System.Drawing.Point(5, 49)
        Me.MedicationStrengthLabel.Name = "MedicationStrengthLabel"
        Me.MedicationStrengthLabel.Size = New System.Drawing.Size(80, 21)
        Me.MedicationStrengthLabel.Text = "Strength:"
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.mnuClose)
        '
        'mnuClose
        '
        Me.mnuClose.Text = "Close"
        '
        'TblMedicationBindingSource
        '
        Me.TblMedicationBindingSource.DataMember = "tblMedication"
        Me.TblMedicationBindingSource.DataSource = GetType(prjMedicalRecords.dsMedicalRecords)
        '
        'MedicationTitleTextBox
        '
        Me.MedicationTitleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMedicationBindingSource, "MedicationTitle", True))
        Me.MedicationTitleTextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.MedicationTitleTextBox.Location = New System.Drawing.Point(91, 3)
        Me.MedicationTitleTextBox.Name = "MedicationTitleTextBox"
        Me.MedicationTitleTextBox.Size = New System.Drawing.Size(139, 26)
        Me.MedicationTitleTextBox.TabIndex = 1
        '
        'MedicationStrengthTextBox
        '
        Me.MedicationStrengthTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMedicationBindingSource, "MedicationStrength", True))
        Me.MedicationStrengthTextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.MedicationStrengthTextBox.Location = New System.Drawing.Point(91, 49)
        Me.MedicationStrengthTextBox.Name = "MedicationStrengthTextBox"
        Me.MedicationStrengthTextBox.Size = New System.Drawing.Size(139, 26)
        Me.MedicationStrengthTextBox.TabIndex = 3
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.MedicationTitleTextBox)
        Me.Panel1.Controls.Add(Me.MedicationStrengthTextBox)
        Me.Panel1.Controls.Add(Me.MedicationTitleLabel)
        Me.Panel1.Controls.Add(Me.MedicationStrengthLabel)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(240, 136)
        '
        'frmEditMedication
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Menu = Me.mainMenu1
        Me.MinimizeBox = False
        Me.Name = "frmEditMedication"
        Me.Text = "Edit Medication"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TblMedicationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MedicationTitleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MedicationStrengthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MedicationTitleLabel As System.Windows.Forms.Label
    Friend WithEvents MedicationStrengthLabel As System.Windows.Forms.Label
    Friend WithEvents mnuClose As System.Windows.Forms.MenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel
End Class
