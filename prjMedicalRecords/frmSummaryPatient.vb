''' <summary>
''' Shows one patient's record from a shared binding source and, beneath it, grids of that patient's
''' doctor appointments and medications read from the local SQL Server CE database. Instance keeps a
''' single form and moves its binding to the caller's current row. The Load handler stores the
''' patient's ID and name in shared variables that the query methods and the dialogs opened from
''' this form rely on. Picture boxes switch which grid shows, because both grids take the same lower
''' half of the screen. After each add, edit or summary dialog closes, the matching grid is
''' reloaded.
''' </summary>
Public Class frmSummaryPatient

    ''' <summary>
    ''' The single form that Instance creates on its first call and returns on every later call.
    ''' </summary>
    Private Shared defaultInstance As frmSummaryPatient

    ''' <summary>
    ''' The bindings exist only after InitializeComponent, so the visibility handlers must be
    ''' attached after it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        AttachVisibilityBindings(Me.Controls)
    End Sub

    ''' <summary>
    ''' Checks only the controls directly in the given collection, not controls nested inside them.
    ''' Each control that has a "Visible" binding has its value converted by Visibility_Format.
    ''' </summary>
    Public Sub AttachVisibilityBindings(ByVal controls As Control.ControlCollection)
        For i As Integer = 0 To controls.Count - 1
            If controls(i).DataBindings("Visible") IsNot Nothing Then
                AddHandler controls(i).DataBindings("Visible").Format, AddressOf Visibility_Format
                ' With Never, showing or hiding a control does not write True or False back into
                ' the bound field.
                controls(i).DataBindings("Visible").DataSourceUpdateMode = DataSourceUpdateMode.Never
            End If
        Next
    End Sub

    ''' <summary>
    ''' Turns a field value into visibility: DBNull hides the control, and any other value shows it,
    ''' including an empty string or zero.
    ''' </summary>
    Public Sub Visibility_Format(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If e.Value Is DBNull.Value Then
            e.Value = False
        Else
            e.Value = True
        End If
    End Sub

    ''' <summary>
    ''' The binding source is attached only when the form is first created. Later calls, even with
    ''' another binding source, only copy its Position, so the summary opens on whichever row the
    ''' caller has selected.
    ''' </summary>
    Public Shared Function Instance(ByVal bindingSource As BindingSource) As frmSummaryPatient
        Cursor.Current = Cursors.WaitCursor
        If defaultInstance Is Nothing Then
            defaultInstance = New frmSummaryPatient
            defaultInstance.TblPatientBindingSource.DataSource = bindingSource
        End If
        ' Scrolls back to the top, because the reused form would otherwise keep the scroll offset
        ' from its last showing.
        defaultInstance.AutoScrollPosition = New Point(0, 0)
        defaultInstance.TblPatientBindingSource.Position = bindingSource.Position
        Cursor.Current = Cursors.Default
        Return defaultInstance
    End Function

    ''' <summary>
    ''' The edit form works on this form's binding source, so edits land on the same current row.
    ''' </summary>
    Private Sub mnuEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEdit.Click
        Dim frm As frmEditPatient
        frm = frmEditPatient.Instance(Me.TblPatientBindingSource)
        frm.ShowDialog()
        ' The summary's date picker takes the edited date, so closing the summary does not write
        ' its old value back.
        dtpPatientDoB.DataBindings("Value").ReadValue()

        ' The summary closes after editing instead of staying open with the record it showed
        ' before.
        Me.Close()


    End Sub

    Private Sub frmSummaryPatient_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim today As Date = Now()
        Dim dob As Date = dtpPatientDoB.Value

        ' A birth date equal to today's date is treated as having no date to show, so the picker
        ' is hidden.
        If dob.Date = today.Date Then

            dtpPatientDoB.Visible = False
        Else
            dtpPatientDoB.Visible = True
        End If

        ' cntPatient must be set before the two loads below, because both queries filter on it;
        ' Val returns 0 for label text that is not numeric.
        cntPatient = Val(PatientIDLabel1.Text)

        Call LoadPatientDoctor()
        Call LoadPatientMedication()

        ' The full name is kept in a shared variable, set after the grids have loaded.
        strPatient = PatientFirstNameLabel1.Text & " " & PatientSurnameLabel1.Text
    End Sub
#Region "Public Functions"
    ''' <summary>
    ''' Fills the medication grid with the title and strength of each medication linked to
    ''' cntPatient through tblPatientMedication. The grid is left hidden until the user shows it.
    ''' </summary>
    Public Sub LoadPatientMedication()
        dgPatientMedication.Visible = False
        dgPatientMedication.RowHeadersVisible = False


        Dim adapter As SqlServerCe.SqlCeDataAdapter
        Dim command As SqlServerCe.SqlCeCommand
        Dim cn As SqlServerCe.SqlCeConnection
        Dim connection As String
        Dim dt As New DataTable
        Dim tsPatientMedication As DataGridTableStyle
        Dim tbcPatientMedication As DataGridTextBoxColumn

        'Create the SQL connection. 
        cn = New SqlServerCe.SqlCeConnection
        command = New SqlServerCe.SqlCeCommand
        adapter = New SqlServerCe.SqlCeDataAdapter
        ' The database file is MedicalRecords.sdf in the folder held in strStartUp.
        connection = "Persist Security Info=False; Data Source=" & strStartUp & "\MedicalRecords.sdf"
        cn = New SqlServerCe.SqlCeConnection(connection)
        cn.Open()
        ' The connection is opened before Try, so the Finally block runs only once Open has
        ' succeeded.
        Try
            tsPatientMedication = New DataGridTableStyle
            tbcPatientMedication = New DataGridTextBoxColumn
            Dim strSQL As String = "SELECT tblMedication.MedicationTitle, tblMedication.MedicationStrength " & _
                "FROM tblPatient INNER JOIN (tblMedication INNER JOIN tblPatientMedication " & _
                "ON tblMedication.MedicationID=tblPatientMedication.MedicationID) ON " & _
                "tblPatient.PatientID=tblPatientMedication.PatientID " & _
                "WHERE tblPatientMedication.PatientID = @PatientID"

            command = New SqlServerCe.SqlCeCommand(strSQL, cn)
            command.Parameters.AddWithValue("@PatientID", cntPatient)
            adapter.SelectCommand = command
            adapter.Fill(dt)
            ' For example, a ScreenWidth of 240 gives a grid 180 wide, with columns of 108 and 54.
            ' The grid fills the lower half of the usable height, the same bounds the doctor grid
            ' uses.
            dgPatientMedication.Width = ((3 * ScreenWidth) / 4)
            dgPatientMedication.Height = UseableScreen / 2
            dgPatientMedication.Top = UseableScreen / 2
            dgPatientMedication.Left = 0

            ' An empty mapping name matches the new DataTable, whose TableName is empty.
            tsPatientMedication.MappingName = ""

            ' Only the first call adds a style, so on later reloads the grid keeps that first
            ' style and its columns.
            If dgPatientMedication.TableStyles.Count = 0 Then dgPatientMedication.TableStyles.Add(tsPatientMedication)

            tbcPatientMedication.MappingName = "MedicationTitle"
            tbcPatientMedication.HeaderText = "Medication Name"
            tbcPatientMedication.Width = dgPatientMedication.Width * 0.6
            ' add the column to the grid  
            tsPatientMedication.GridColumnStyles.Add(tbcPatientMedication)

            tbcPatientMedication = New DataGridTextBoxColumn
            tbcPatientMedication.MappingName = "MedicationStrength"
            tbcPatientMedication.HeaderText = "Strength"
            tbcPatientMedication.Width = dgPatientMedication.Width * 0.3
            ' add the column to the grid   
            tsPatientMedication.GridColumnStyles.Add(tbcPatientMedication)


            ' Binding last lets the attached style and its columns apply when the rows appear.
            dgPatientMedication.DataSource = dt


            ' The icon sits in the rightmost fifth of the screen, one icon height above the bottom
            ' of the usable area; 240 gives a left edge of 192 and a width of 48.
            pbxMedication.Width = ScreenWidth / 5
            pbxMedication.Left = ScreenWidth * 4 / 5
            pbxMedication.Top = UseableScreen - icnSize
        Finally
            adapter.Dispose()
            command.Dispose()

            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as LoadPatientMedication for this patient's appointments, except that the icon is
    ''' placed outside the Try block.
    ''' </summary>
    Public Sub LoadPatientDoctor()
        dgPatientDoctor.Visible = False
        dgPatientDoctor.RowHeadersVisible = False


        Dim adapter As SqlServerCe.SqlCeDataAdapter
        Dim command As SqlServerCe.SqlCeCommand
        Dim cn As SqlServerCe.SqlCeConnection
        Dim connection As String
        Dim dt As New DataTable
        Dim tsPatientDoctor As DataGridTableStyle
        Dim tbcPatientDoctor As DataGridTextBoxColumn

        'Create the SQL connection. 
        cn = New SqlServerCe.SqlCeConnection
        command = New SqlServerCe.SqlCeCommand
        adapter = New SqlServerCe.SqlCeDataAdapter
        connection = "Persist Security Info=False; Data Source=" & strStartUp & "\MedicalRecords.sdf"
        cn = New SqlServerCe.SqlCeConnection(connection)
        cn.Open()
        Try
            tsPatientDoctor = New DataGridTableStyle
            tbcPatientDoctor = New DataGridTextBoxColumn
            ' AppointmentTime is fetched, but no column style is set for it here.
            Dim strSQL As String = "SELECT tblDoctor.DoctorName, tblDoctorPatient.AppointmentDate, tblDoctorPatient.AppointmentTime " & _
                "FROM tblDoctor INNER JOIN tblDoctorPatient ON tblDoctor.DoctorID = tblDoctorPatient.DoctorID " & _
                "WHERE tblDoctorPatient.PatientID = @PatientID"

            command = New SqlServerCe.SqlCeCommand(strSQL, cn)
            command.Parameters.AddWithValue("@PatientID", cntPatient)
            adapter.SelectCommand = command
            adapter.Fill(dt)

            dgPatientDoctor.Width = ((3 * ScreenWidth) / 4)
            dgPatientDoctor.Height = UseableScreen / 2
            dgPatientDoctor.Top = UseableScreen / 2
            dgPatientDoctor.Left = 0

            tsPatientDoctor.MappingName = ""

            If dgPatientDoctor.TableStyles.Count = 0 Then dgPatientDoctor.TableStyles.Add(tsPatientDoctor)

            tbcPatientDoctor = New DataGridTextBoxColumn
            tbcPatientDoctor.MappingName = "DoctorName"
            tbcPatientDoctor.HeaderText = "Doctor"
            tbcPatientDoctor.Width = dgPatientDoctor.Width * 0.6
            ' add the column to the grid  
            tsPatientDoctor.GridColumnStyles.Add(tbcPatientDoctor)

            tbcPatientDoctor = New DataGridTextBoxColumn
            tbcPatientDoctor.MappingName = "AppointmentDate"
            tbcPatientDoctor.HeaderText = "Date"
            ' For example, a date of 5 March 2024 shows as "05 Mar 24".
            tbcPatientDoctor.Format = "dd MMM yy"
            tbcPatientDoctor.Width = dgPatientDoctor.Width * 0.3

            ' add the column to the grid   
            tsPatientDoctor.GridColumnStyles.Add(tbcPatientDoctor)


            dgPatientDoctor.DataSource = dt
        Finally
            adapter.Dispose()
            command.Dispose()

            cn.Close()
        End Try

        ' Placed two icon heights above the bottom, so it sits directly above the medication icon.
        pbxDoctor.Width = ScreenWidth / 5
        pbxDoctor.Left = ScreenWidth * 4 / 5
        pbxDoctor.Top = UseableScreen - (2 * icnSize)
    End Sub
#End Region


    ''' <summary>
    ''' Toggles the medication grid without reloading it. Showing it hides the doctor grid, which
    ''' takes the same bounds.
    ''' </summary>
    Private Sub pbxMedication_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbxMedication.Click
        If dgPatientMedication.Visible Then
            dgPatientMedication.Visible = False
        Else
            dgPatientMedication.Visible = True
            ' Only one of the two overlapping grids may show at a time.
            dgPatientDoctor.Visible = False

        End If
    End Sub


    ''' <summary>
    ''' Records the input panel's height in PanelHeight whenever the panel is shown or hidden.
    ''' </summary>
    Private Sub sipChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles InputPanel1.EnabledChanged
        'Get input panel rectangle
        Dim r As Rectangle = Me.InputPanel1.Bounds
        ''Finally, set the globle for later use
        PanelHeight = r.Height

        ' While the input panel is up, the medication grid and its icon are hidden; lowering the
        ' panel brings back only the icon.
        If InputPanel1.Enabled Then
            dgPatientMedication.Visible = False
            pbxMedication.Visible = False


        Else
            pbxMedication.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' TableStyles(0) exists only after LoadPatientMedication has run, which the Load handler
    ''' guarantees.
    ''' </summary>
    Private Sub dgPatientMedication_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgPatientMedication.Click
        ' A tap starts a cell edit; drop it so its box does not cover the reloaded rows.
        dgPatientMedication.EndEdit(dgPatientMedication.TableStyles(0).GridColumnStyles(dgPatientMedication.CurrentCell.ColumnNumber), dgPatientMedication.CurrentCell.RowNumber, True)
        ' The flag is set before the dialog opens so the dialog can read it.
        AddMedication = True
        frmPatientMedicationSummary.ShowDialog()
        Call LoadPatientMedication()
    End Sub

    ''' <summary>
    ''' Unlike the medication icon, this one reloads its data each time it shows the grid.
    ''' </summary>
    Private Sub pbxDoctor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbxDoctor.Click
        If dgPatientDoctor.Visible Then
            dgPatientDoctor.Visible = False
        Else
            Call LoadPatientDoctor()
            dgPatientDoctor.Visible = True
            dgPatientMedication.Visible = False


        End If
    End Sub

    ''' <summary>
    ''' After the appointment summary dialog closes, the grid is requeried so it shows any changes.
    ''' </summary>
    Private Sub dgPatientDoctor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgPatientDoctor.Click
        ' A tap starts a cell edit; drop it so its box does not cover the reloaded rows.
        dgPatientDoctor.EndEdit(dgPatientDoctor.TableStyles(0).GridColumnStyles(dgPatientDoctor.CurrentCell.ColumnNumber), dgPatientDoctor.CurrentCell.RowNumber, True)
        AddAppointment = True
        frmPatientDoctorSummary.ShowDialog()
        Call LoadPatientDoctor()
      
    End Sub


    ''' <summary>
    ''' Sets the add flag, opens the appointment dialog, then reloads the doctor grid to show the
    ''' new entry.
    ''' </summary>
    Private Sub mnuAppointment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAppointment.Click
        AddAppointment = True
        frmAddAppointment.ShowDialog()
        Call LoadPatientDoctor()
    End Sub

    ''' <summary>
    ''' Sets the add flag, opens the medication dialog, then reloads the medication grid.
    ''' </summary>
    Private Sub mnuMedication_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMedication.Click
        AddMedication = True
        frmAddPatientMedication.ShowDialog()
        Call LoadPatientMedication()
    End Sub

    Private Sub mnuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sets PatientKnown before opening the reorder dialog, so the dialog can use the current
    ''' patient's shared values.
    ''' </summary>
    Private Sub mnuReOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReOrder.Click
        PatientKnown = True
        frmReOrderMedication.ShowDialog()
    End Sub

    Private Sub mnuShowReOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuShowReOrder.Click
        frmReOrderSummary.ShowDialog()
    End Sub
End Class
