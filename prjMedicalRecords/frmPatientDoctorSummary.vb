Imports System.Data.SqlServerCe
Public Class frmPatientDoctorSummary

    Private Sub mnuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClose.Click
        Me.Close()
    End Sub

    Private Sub frmPatientDoctorSummary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        lblPatient.Text = strPatient
        dgPatientDoctorSummary.Left = 0
        dgPatientDoctorSummary.Width = ScreenWidth
        LoadDoctorPatient()

        ' EnabledChanged fires only on a change, so this sizes the grid for whatever keyboard
        ' state is current at load.
        sipChange(sender, e)

    End Sub
    Public Sub LoadDoctorPatient()

        dgPatientDoctorSummary.RowHeadersVisible = False
        ' Fill appends rows, so the table is cleared first to avoid duplicates when reloading.
        dtPatientDoctorSummary.Clear()

        Dim SDRConnection As New System.Data.SqlServerCe.SqlCeConnection
        Dim SDRDataAdapter As New SqlCeDataAdapter
        Dim SDRCommand As New SqlCeCommand

        'build the connection string

        Dim strSDRConnection As String = "Persist Security Info=False; Data Source=" _
        & strStartUp & "\MedicalRecords.sdf"

        ' on form load instantiate your connection
        SDRConnection = New SqlCeConnection(strSDRConnection)

        ' on form load open your connection
        SDRConnection.Open()
        Try
            'create a table style for your database
            Dim SDRTableStyle As New DataGridTableStyle
            Dim SDRColumnStyle As New DataGridTextBoxColumn

            'Sql to extract from database
            Dim strSDRCommand As String = "SELECT tblDoctor.DoctorName, tblDoctorPatient.AppointmentDate, tblDoctorPatient.AppointmentTime, tblSurgery.SurgeryName, tblDoctorPatient.DoctorPatientID, tblDoctorPatient.DoctorID, tblDoctorPatient.PatientID"
            strSDRCommand += " FROM tblDoctor INNER JOIN"
            ' The outer join keeps appointments with no surgery, which show a blank Surgery. The inner
            ' join drops any appointment whose doctor is missing.
            strSDRCommand += " tblDoctorPatient ON tblDoctor.DoctorID = tblDoctorPatient.DoctorID LEFT OUTER JOIN"
            strSDRCommand += " tblSurgery ON tblDoctorPatient.SurgeryID = tblSurgery.SurgeryID"
            strSDRCommand += " WHERE tblDoctorPatient.PatientID = @PatientID"

            SDRCommand = New SqlCeCommand(strSDRCommand, SDRConnection)
            SDRCommand.Parameters.AddWithValue("@PatientID", cntPatient)

            'add command to SDRDataAdapter object
            SDRDataAdapter.SelectCommand = SDRCommand

            'fill the data table
            SDRDataAdapter.Fill(dtPatientDoctorSummary)

            dgPatientDoctorSummary.Width = ScreenWidth
            ' This height is replaced by sipChange when the form loads.
            dgPatientDoctorSummary.Height = UseableScreen / 2
            dgPatientDoctorSummary.Top = 30
            dgPatientDoctorSummary.Left = 0

            ' The grid applies this style only when its MappingName matches the bound table's name, so
            ' it must stay in step with dtPatientDoctorSummary's TableName.
            SDRTableStyle.MappingName = ""
            If dgPatientDoctorSummary.TableStyles.Count = 0 Then dgPatientDoctorSummary.TableStyles.Add(SDRTableStyle)

            'The doctor patient record id
            SDRColumnStyle = New DataGridTextBoxColumn
            SDRColumnStyle.MappingName = "DoctorPatientID"
            SDRColumnStyle.HeaderText = "DoctorPatientID"
            ' A zero width hides the ID column but keeps its value in the grid for lookup on click.
            SDRColumnStyle.Width = 0
            SDRTableStyle.GridColumnStyles.Add(SDRColumnStyle)

            'The patient number
            SDRColumnStyle = New DataGridTextBoxColumn
            SDRColumnStyle.MappingName = "PatientID"
            SDRColumnStyle.HeaderText = "PatientID"
            SDRColumnStyle.Width = 0
            SDRTableStyle.GridColumnStyles.Add(SDRColumnStyle)

            'The doctor number
            SDRColumnStyle = New DataGridTextBoxColumn
            SDRColumnStyle.MappingName = "DoctorID"
            SDRColumnStyle.HeaderText = "DoctorID"
            SDRColumnStyle.Width = 0
            SDRTableStyle.GridColumnStyles.Add(SDRColumnStyle)

            'The doctor's name
            SDRColumnStyle = New DataGridTextBoxColumn
            SDRColumnStyle.MappingName = "DoctorName"
            SDRColumnStyle.HeaderText = "Doctor"
            ' Four columns at 0.3 of the width total 120 percent. On a 240-pixel grid that is 72
            ' pixels each, 288 in all, so the grid scrolls sideways.
            SDRColumnStyle.Width = dgPatientDoctorSummary.Width * 0.3
            SDRTableStyle.GridColumnStyles.Add(SDRColumnStyle)

            'The surgery where the appointment was made.
            SDRColumnStyle = New DataGridTextBoxColumn
            SDRColumnStyle.MappingName = "SurgeryName"
            SDRColumnStyle.HeaderText = "Surgery"
            SDRColumnStyle.Width = dgPatientDoctorSummary.Width * 0.3
            SDRTableStyle.GridColumnStyles.Add(SDRColumnStyle)

            'The date of the appointment
            SDRColumnStyle = New DataGridTextBoxColumn
            SDRColumnStyle.MappingName = "AppointmentDate"
            SDRColumnStyle.HeaderText = "Date"
            SDRColumnStyle.Format = "dd MMM yy"
            SDRColumnStyle.Width = dgPatientDoctorSummary.Width * 0.3
            SDRTableStyle.GridColumnStyles.Add(SDRColumnStyle)

            'The time of the appointment
            SDRColumnStyle = New DataGridTextBoxColumn
            SDRColumnStyle.MappingName = "AppointmentTime"
            SDRColumnStyle.HeaderText = "Time"
            SDRColumnStyle.Format = "HH:mm"
            SDRColumnStyle.Width = dgPatientDoctorSummary.Width * 0.3
            SDRTableStyle.GridColumnStyles.Add(SDRColumnStyle)


            dgPatientDoctorSummary.DataSource = dtPatientDoctorSummary
        Finally
            'when closing the database connection and the data adapter
            SDRDataAdapter.Dispose()
            SDRCommand.Dispose()
            SDRConnection.Close()
        End Try

    End Sub

    Private Sub sipChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles InputPanel1.EnabledChanged

        PanelHeight = InputPanel1.Bounds.Height

        If InputPanel1.Enabled = True Then
            ' The 31 matches Panel1's height above the grid. For example, a UseableScreen of 268
            ' with an 80-pixel keyboard gives 157.
            dgPatientDoctorSummary.Height = UseableScreen - PanelHeight - 31
        Else
            dgPatientDoctorSummary.Height = UseableScreen - 31
        End If

    End Sub

    Private Sub mnuAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAdd.Click

        AddAppointment = True

        frmAddAppointment.ShowDialog()

        ' The list closes once the dialog returns, whatever its result.
        Me.Close()

    End Sub

    Private Sub dgPatientDoctorSummary_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgPatientDoctorSummary.Click

        ' Column zero is the hidden DoctorPatientID column, because it is the first column style
        ' added. Reordering the column styles would pass a different value to the edit form.
        Dim CurrentRow As Integer = dgPatientDoctorSummary.CurrentCell.RowNumber
        Dim CurrentCol As Integer = dgPatientDoctorSummary.CurrentCell.ColumnNumber
        ' A tap starts a cell edit; drop it so its box does not stay over the next list.
        dgPatientDoctorSummary.EndEdit(dgPatientDoctorSummary.TableStyles(0).GridColumnStyles(CurrentCol), CurrentRow, True)
        ' An empty list, or its new-row line, has no appointment to open.
        If CurrentRow >= dtPatientDoctorSummary.Rows.Count Then Exit Sub
        ' Use CurrentRow to get the appointment id of the selected row. 
        ' The appointment number is in column zero
        cntAppointment = dgPatientDoctorSummary.Item(CurrentRow, 0)

        frmEditAppointment.ShowDialog()

        Me.Close()

    End Sub

End Class
