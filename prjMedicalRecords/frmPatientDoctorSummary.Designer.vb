<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPatientDoctorSummary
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
        Me.mnuMain = New System.Windows.Forms.MainMenu
        Me.mnuClose = New System.Windows.Forms.MenuItem
        Me.mnuAdd = New System.Windows.Forms.MenuItem
        Me.dgMedicationStyle = New System.Windows.Forms.DataGridTableStyle
        Me.DsMedicalRecords = New prjMedicalRecords.dsMedicalRecords
        Me.InputPanel1 = New Microsoft.WindowsCE.Forms.InputPanel
        Me.dgPatientDoctorSummary = New System.Windows.Forms.DataGrid
        Me.lblPatient = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnuMain
        '
        Me.mnuMain.MenuItems.Add(Me.mnuClose)
        Me.mnuMain.MenuItems.Add(Me.mnuAdd)
        '
        'mnuClose
        '
        Me.mnuClose.Text = "Close"
        '
        'mnuAdd
        '
        Me.mnuAdd.Text = "Add"
        '
        'dgMedicationStyle
        '
        Me.dgMedicationStyle.MappingName = "tblMedication"
        '
        'DsMedicalRecords
        '
        Me.DsMedicalRecords.DataSetName = "dsMedicalRecords"
        Me.DsMedicalRecords.Prefix = ""
        Me.DsMedicalRecords.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dgPatientDoctorSummary
        '
        Me.dgPatientDoctorSummary.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.dgPatientDoctorSummary.Location = New System.Drawing.Point(0, 37)
        Me.dgPatientDoctorSummary.Name = "dgPatientDoctorSummary"
        Me.dgPatientDoctorSummary.Size = New System.Drawing.Size(240, 137)
        Me.dgPatientDoctorSummary.TabIndex = 46
        '
        'lblPatient
        '
        Me.lblPatient.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblPatient.Location = New System.Drawing.Point(0, 0)
        Me.lblPatient.Name = "lblPatient"
        Me.lblPatient.Size = New System.Drawing.Size(240, 19)
        Me.lblPatient.Text = "Label1"
        Me.lblPatient.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblPatient)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(240, 31)
        '
        'frmPatientDoctorSummary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.dgPatientDoctorSummary)
        Me.Menu = Me.mnuMain
        Me.Name = "frmPatientDoctorSummary"
        Me.Text = "Appointment Summary"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents mnuClose As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAdd As System.Windows.Forms.MenuItem
    Friend WithEvents DsMedicalRecords As prjMedicalRecords.dsMedicalRecords
    Friend WithEvents dgMedicationStyle As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel
    Friend WithEvents dgPatientDoctorSummary As System.Windows.Forms.DataGrid
    Friend WithEvents lblPatient As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
