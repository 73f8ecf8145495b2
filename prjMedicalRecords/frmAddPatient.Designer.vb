<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddPatient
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
        Me.txtPatientFirstName = New System.Windows.Forms.TextBox
        Me.txtPatientSurname = New System.Windows.Forms.TextBox
        Me.txtPatientAddress1 = New System.Windows.Forms.TextBox
        Me.txtPatientAddress2 = New System.Windows.Forms.TextBox
        Me.txtPatientTown = New System.Windows.Forms.TextBox
        Me.txtPatientCounty = New System.Windows.Forms.TextBox
        Me.txtPatientPostCode = New System.Windows.Forms.TextBox
        Me.txtPatientMobileNo = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TblPatientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblPatientTableAdapter = New prjMedicalRecords.dsMedicalRecordsTableAdapters.tblPatientTableAdapter
        Me.DsMedicalRecords = New prjMedicalRecords.dsMedicalRecords
        Me.dtpPatientDoB = New System.Windows.Forms.DateTimePicker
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
        'txtPatientFirstName
        '
        Me.txtPatientFirstName.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.txtPatientFirstName.Location = New System.Drawing.Point(81, 4)
        Me.txtPatientFirstName.Name = "txtPatientFirstName"
        Me.txtPatientFirstName.Size = New System.Drawing.Size(132, 26)
        Me.txtPatientFirstName.TabIndex = 19
        Me.txtPatientFirstName.Text = "TextBox1"
        '
        'txtPatientSurname
        '
        Me.txtPatientSurname.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.txtPatientSurname.Location = New System.Drawing.Point(81, 31)
        Me.txtPatientSurname.Name = "txtPatientSurname"
        Me.txtPatientSurname.Size = New System.Drawing.Size(132, 26)
        Me.txtPatientSurname.TabIndex = 20
        Me.txtPatientSurname.Text = "TextBox1"
        '
        'txtPatientAddress1
        '
        Me.txtPatientAddress1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.txtPatientAddress1.Location = New System.Drawing.Point(81, 58)
        Me.txtPatientAddress1.Name = "txtPatientAddress1"
        Me.txtPatientAddress1.Size = New System.Drawing.Size(132, 26)
        Me.txtPatientAddress1.TabIndex = 21
        Me.txtPatientAddress1.Text = "TextBox1"
        '
        'txtPatientAddress2
        '
        Me.txtPatientAddress2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.txtPatientAddress2.Location = New System.Drawing.Point(81, 85)
        Me.txtPatientAddress2.Name = "txtPatientAddress2"
        Me.txtPatientAddress2.Size = New System.Drawing.Size(132, 26)
        Me.txtPatientAddress2.TabIndex = 22
        Me.txtPatientAddress2.Text = "TextBox1"
        '
        'txtPatientTown
        '
        Me.txtPatientTown.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.txtPatientTown.Location = New System.Drawing.Point(81, 112)
        Me.txtPatientTown.Name = "txtPatientTown"
        Me.txtPatientTown.Size = New System.Drawing.Size(132, 26)
        Me.txtPatientTown.TabIndex = 23
        Me.txtPatientTown.Text = "TextBox1"
        '
        'txtPatientCounty
        '
        Me.txtPatientCounty.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.txtPatientCounty.Location = New System.Drawing.Point(81, 139)
        Me.txtPatientCounty.Name = "txtPatientCounty"
        Me.txtPatientCounty.Size = New System.Drawing.Size(132, 26)
        Me.txtPatientCounty.TabIndex = 24
        Me.txtPatientCounty.Text = "TextBox1"
        '
        'txtPatientPostCode
        '
        Me.txtPatientPostCode.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.txtPatientPostCode.Location = New System.Drawing.Point(81, 166)
        Me.txtPatientPostCode.Name = "txtPatientPostCode"
        Me.txtPatientPostCode.Size = New System.Drawing.Size(132, 26)
        Me.txtPatientPostCode.TabIndex = 25
        Me.txtPatientPostCode.Text = "TextBox1"
        '
        'txtPatientMobileNo
        '
        Me.txtPatientMobileNo.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.txtPatientMobileNo.Location = New System.Drawing.Point(81, 193)
        Me.txtPatientMobileNo.Name = "txtPatientMobileNo"
        Me.txtPatientMobileNo.Size = New System.Drawing.Size(133, 26)
        Me.txtPatientMobileNo.TabIndex = 26
        Me.txtPatientMobileNo.Text = "TextBox1"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(3, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 21)
        Me.Label1.Text = "First Name"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(3, 166)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 21)
        Me.Label2.Text = "Post Code"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(3, 139)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 21)
        Me.Label3.Text = "County"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(3, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 21)
        Me.Label4.Text = "City"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(3, 58)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 21)
        Me.Label6.Text = "Address"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(3, 31)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 21)
        Me.Label7.Text = "Surname"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.Location = New System.Drawing.Point(3, 193)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 21)
        Me.Label8.Text = "Mobile No"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(3, 220)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 21)
        Me.Label5.Text = "DoB"
        '
        'TblPatientBindingSource
        '
        Me.TblPatientBindingSource.DataMember = "tblPatient"
        '
        'TblPatientTableAdapter
        '
        Me.TblPatientTableAdapter.ClearBeforeFill = True
        '
        'DsMedicalRecords
        '
        Me.DsMedicalRecords.DataSetName = "dsMedicalRecords"
        Me.DsMedicalRecords.Prefix = ""
        Me.DsMedicalRecords.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtpPatientDoB
        '
        Me.dtpPatientDoB.CustomFormat = "dd MMM yy"
        Me.dtpPatientDoB.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.dtpPatientDoB.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPatientDoB.Location = New System.Drawing.Point(81, 220)
        Me.dtpPatientDoB.Name = "dtpPatientDoB"
        Me.dtpPatientDoB.Size = New System.Drawing.Size(133, 27)
        Me.dtpPatientDoB.TabIndex = 28
        '
        'InputPanel1
        '
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.dtpPatientDoB)
        Me.Panel1.Controls.Add(Me.txtPatientFirstName)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txtPatientSurname)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.txtPatientAddress1)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.txtPatientAddress2)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.txtPatientTown)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txtPatientCounty)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.txtPatientPostCode)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.txtPatientMobileNo)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(240, 268)
        '
        'frmAddPatient
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Menu = Me.mnuMain
        Me.Name = "frmAddPatient"
        Me.Text = "Patient Details"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents mnuClose As System.Windows.Forms.MenuItem
    Friend WithEvents txtPatientFirstName As System.Windows.Forms.TextBox
    Friend WithEvents txtPatientSurname As System.Windows.Forms.TextBox
    Friend WithEvents txtPatientAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPatientAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPatientTown As System.Windows.Forms.TextBox
    Friend WithEvents txtPatientCounty As System.Windows.Forms.TextBox
    Friend WithEvents txtPatientPostCode As System.Windows.Forms.TextBox
    Friend WithEvents txtPatientMobileNo As System.Windows.Forms.TextBox
    Friend WithEvents mnuCancel As System.Windows.Forms.MenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TblPatientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblPatientTableAdapter As prjMedicalRecords.dsMedicalRecordsTableAdapters.tblPatientTableAdapter
    Friend WithEvents DsMedicalRecords As prjMedicalRecords.dsMedicalRecords
    Friend WithEvents dtpPatientDoB As System.Windows.Forms.DateTimePicker
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
