' Lets the user edit one appointment row in tblDoctorPatient, chosen by cntAppointment, in the
' MedicalRecords.sdf database under strStartUp. On load, the form fills the surgery, patient and
' doctor lookup tables, reads the row and sets the combos and pickers from it. The close menu
' writes the values back with a parameterised UPDATE. Focus handlers show the input panel and
' scroll the focused control into view, while sipChange keeps Panel1 sized to the space the panel
' leaves free.
Imports System.Data.SqlServerCe

Public Class frmEditAppointment

    Dim connString As String
    Dim connection As New SqlCeConnection
    Dim command As New SqlCeCommand
    Dim adapter As New SqlCeDataAdapter
    Dim sql As String
    Dim dtAppointment As New DataTable

    Private Sub mnuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClose.Click

        ' .Date drops the time part, so only the calendar day is stored in AppointmentDate.
        Dim dteDate As Date = dtpAppointmentDate.Value.Date

        ' The time is pinned to 1 Jan 2000, so only hour, minute and second carry meaning; picking
        ' 14:30 stores 2000-01-01 14:30:00.
        Dim dteTime As Date = New Date(2000, 1, 1, dtpAppointmentTime.Value.Hour, _
            dtpAppointmentTime.Value.Minute, dtpAppointmentTime.Value.Second)

        '-- Open the connection
        connString = "Persist Security Info=False; Data Source=" & strStartUp & _
            "\MedicalRecords.sdf"
        connection = New SqlCeConnection(connString)
        connection.Open()
        Try
            '-- Create a command which updates the appointment
            command = connection.CreateCommand()
            sql = "UPDATE tblDoctorPatient "
            sql += "SET PatientID = @PatientID"
            sql += ", DoctorID = @DoctorID"
            sql += ", SurgeryID = @SurgeryID"
            sql += ", AppointmentDate = @AppointmentDate"
            sql += ", AppointmentTime = @AppointmentTime"
            sql += " WHERE tblDoctorPatient.DoctorPatientID = @DoctorPatientID"
            command = New SqlCeCommand(sql, connection)
            ' Val turns each combo's selected key into a number for the ID columns.
            command.Parameters.AddWithValue("@PatientID", Val(cmbPatient.SelectedValue))
            command.Parameters.AddWithValue("@DoctorID", Val(cmbDoctor.SelectedValue))
            command.Parameters.AddWithValue("@SurgeryID", Val(cmbSurgery.SelectedValue))
            command.Parameters.AddWithValue("@AppointmentDate", dteDate)
            command.Parameters.AddWithValue("@AppointmentTime", dteTime)
            ' This is the same key Load used to read the row, so the UPDATE targets the record the
            ' form showed.
            command.Parameters.AddWithValue("@DoctorPatientID", cntAppointment)

            '-- Update the appointment in the database
            sqlResult = command.ExecuteNonQuery()

            ' ExecuteNonQuery returns the affected row count, giving "1 record updated" on a match
            ' and "0 record updated" when no row has that ID.
            MessageBox.Show(sqlResult & " record updated")
        Finally
            ' Finally closes the connection even if the update throws; the form only closes when
            ' no exception escapes.
            connection.Close()
        End Try
        Me.Close()

    End Sub

    Private Sub mnuCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCancel.Click
        Me.Close()
    End Sub

    Private Sub frmEditAppointment_Load(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) Handles MyBase.Load

        Me.TblSurgeryTableAdapter.Fill(DsMedicalRecords.tblSurgery)
        Me.TblPatientTableAdapter.Fill(DsMedicalRecords.tblPatient)
        Me.TblDoctorTableAdapter.Fill(DsMedicalRecords.tblDoctor)

        ' This sizes Panel1 for the input panel's state at startup, since EnabledChanged has not
        ' fired yet.
        sipChange(sender, e)

        '-- Open the connection
        connString = "Persist Security Info=False; Data Source=" & strStartUp & _
            "\MedicalRecords.sdf"
        connection = New SqlCeConnection(connString)
        connection.Open()

        sql = "SELECT tblDoctorPatient.DoctorPatientID, tblDoctorPatient.DoctorID,"
        sql += " tblDoctorPatient.SurgeryID, tblDoctorPatient.PatientID, tblDoctorPatient.AppointmentDate, tblDoctorPatient.AppointmentTime"
        sql += " FROM tblDoctorPatient"
        sql += " WHERE tblDoctorPatient.DoctorPatientID = @DoctorPatientID"

        command = New SqlCeCommand(sql, connection)
        command.Parameters.AddWithValue("@DoctorPatientID", cntAppointment)
        adapter.SelectCommand = command
        ' Clearing first stops rows from an earlier fill from piling up in the shared table.
        dtAppointment.Clear()
        adapter.Fill(dtAppointment)
        connection.Close()

        ' Item indexes follow the SELECT column order: 1 DoctorID, 2 SurgeryID, 3 PatientID, 4
        ' date, 5 time.
        cmbPatient.SelectedValue = dtAppointment.Rows(0).Item(3)
        cmbDoctor.SelectedValue = dtAppointment.Rows(0).Item(1)
        cmbSurgery.SelectedValue = dtAppointment.Rows(0).Item(2)

        dtpAppointmentDate.Value = CDate(dtAppointment.Rows(0).Item(4))
        dtpAppointmentTime.Value = CDate(dtAppointment.Rows(0).Item(5))


    End Sub

    Private Sub sipChange(ByVal sender As System.Object, _
                      ByVal e As System.EventArgs) Handles _
                      InputPanel1.EnabledChanged

        PanelHeight = InputPanel1.Bounds.Height

        ' While the input panel is up, its height is taken off the usable area; with 268 usable
        ' and a panel of 80, Panel1 becomes 188.
        If InputPanel1.Enabled = True Then
            Panel1.Height = UseableScreen - PanelHeight
        Else
            Panel1.Height = UseableScreen
        End If

    End Sub

    Public Sub AutoScrollForm()
        ' The AutoScrollPosition getter returns negative offsets, so subtracting adds the current
        ' scroll; a control shown at 120 while scrolled by 50 gives 170, which brings it to the
        ' top.
        Panel1.AutoScrollPosition = New Point(0, yPos - Panel1.AutoScrollPosition.Y)
    End Sub

    Private Sub cmbDoctor_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbDoctor.GotFocus
        ' Enabling the panel raises EnabledChanged, so sipChange shrinks Panel1 before the scroll;
        ' the three handlers below repeat this for their own controls.
        InputPanel1.Enabled = True
        yPos = Me.cmbDoctor.Location.Y
        AutoScrollForm()
    End Sub

    Private Sub cmbPatient_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPatient.GotFocus
        InputPanel1.Enabled = True
        yPos = Me.cmbPatient.Location.Y
        AutoScrollForm()
    End Sub

    Private Sub dtpAppointmentDate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpAppointmentDate.GotFocus
        InputPanel1.Enabled = True
        yPos = Me.dtpAppointmentDate.Location.Y
        AutoScrollForm()
    End Sub

    Private Sub dtpAppointmentTime_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpAppointmentTime.GotFocus
        InputPanel1.Enabled = True
        yPos = Me.dtpAppointmentTime.Location.Y
        AutoScrollForm()
    End Sub

End Class
