Imports System.Data.SqlServerCe
Public Class frmAddAppointment
    Private Sub mnuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClose.Click
        Dim sqlcnDetailsConnection As New SqlCeConnection
        Dim sqlcmdDetailsCommand As New SqlCeCommand
        Dim sqlaDetailsAdapter As New SqlCeDataAdapter
        Dim strConnDetailsString As String
        Dim strSQLDetailsString As String
        Dim strSurgeryDate As String
        Dim strSurgeryTime As String

        ' Stored as an eight-digit yyyyMMdd string with no separators.
        strSurgeryDate = dtpAppointmentDate.Value.ToString("yyyy") & _
             dtpAppointmentDate.Value.ToString("MM") & _
             dtpAppointmentDate.Value.ToString("dd")

        ' Only the time part is meaningful here; it is stored on a fixed date, so 14:30 becomes
        ' "20000101 14:30:00".
        strSurgeryTime = "20000101 " & dtpAppointmentTime.Value.ToString("HH") & ":" & _
                               dtpAppointmentTime.Value.ToString("mm") & ":" & _
                               dtpAppointmentTime.Value.ToString("ss")

        ' The lists find an appointment through its patient and doctor, so both must be chosen.
        If cmbPatient.SelectedValue Is Nothing OrElse cmbDoctor.SelectedValue Is Nothing Then
            MessageBox.Show("Choose a patient and a doctor")
            Exit Sub
        End If

        strConnDetailsString = "Persist Security Info=False; Data Source=" + strStartUp + "\MedicalRecords.sdf"

        sqlcnDetailsConnection = New SqlCeConnection(strConnDetailsString)
        sqlcnDetailsConnection.Open()
        Try
            strSQLDetailsString = "INSERT INTO tblDoctorPatient (PatientID, DoctorID, SurgeryID,AppointmentDate,AppointmentTime)"
            strSQLDetailsString = strSQLDetailsString & " VALUES (@PatientID, @DoctorID, @SurgeryID, @AppointmentDate, @AppointmentTime)"

            sqlcmdDetailsCommand = New SqlCeCommand(strSQLDetailsString, sqlcnDetailsConnection)
            sqlcmdDetailsCommand.Parameters.Add(New SqlCeParameter("@PatientID", Val(cmbPatient.SelectedValue)))
            sqlcmdDetailsCommand.Parameters.Add(New SqlCeParameter("@DoctorID", Val(cmbDoctor.SelectedValue)))
            sqlcmdDetailsCommand.Parameters.Add(New SqlCeParameter("@SurgeryID", Val(cmbSurgery.SelectedValue)))
            sqlcmdDetailsCommand.Parameters.Add(New SqlCeParameter("@AppointmentDate", strSurgeryDate))
            sqlcmdDetailsCommand.Parameters.Add(New SqlCeParameter("@AppointmentTime", strSurgeryTime))

            sqlResult = sqlcmdDetailsCommand.ExecuteNonQuery()
            ' A single-row insert reports 1 affected row; any other count is shown as a failure, but
            ' the form still closes.
            If sqlResult <> 1 Then
                MessageBox.Show("Update failed")
            End If
        Finally
            sqlcnDetailsConnection.Close()
        End Try
        ' Cleared so the next opening of this form does not preselect the patient.
        AddAppointment = False

        Me.Close()
    End Sub

    Private Sub mnuCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCancel.Click
        AddAppointment = False
        Me.Close()
    End Sub

    Private Sub frmAddAppointment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblSurgeryTableAdapter.Fill(Me.DsMedicalRecords.tblSurgery)
        Me.TblPatientTableAdapter.Fill(Me.DsMedicalRecords.tblPatient)
        Me.TblDoctorTableAdapter.Fill(Me.DsMedicalRecords.tblDoctor)

        'SIP change event, used to size the panel depending on whether the SIP is visible or not
        Call sipChange(sender, e)

        ' Filling the lists selects their first row through binding, so selections are cleared
        ' after the fills, not before.
        cmbPatient.SelectedIndex = -1
        cmbDoctor.SelectedIndex = -1
        cmbSurgery.SelectedIndex = -1

        ' When opened with AddAppointment set, the patient whose ID is in cntPatient is
        ' preselected.
        If AddAppointment = True Then
            cmbPatient.SelectedValue = cntPatient
        End If

    End Sub

    ''' <summary>
    ''' Also called from Load, so the panel height is set before any control gets focus.
    ''' </summary>
    Private Sub sipChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles InputPanel1.EnabledChanged

        ' Get size of input panel (on pocket PC this is the SIP)
        PanelHeight = Me.InputPanel1.Bounds.Height

        ' If the SIP is visible
        If Me.InputPanel1.Enabled = True Then

            ' Size the panel to the max size of the screen
            ' minus the size of the input panel
            Me.Panel1.Height = UseableScreen - PanelHeight
        Else
            ' Else size the panel to the max size of the screen
            Me.Panel1.Height = UseableScreen

        End If

    End Sub

    ''' <summary>
    ''' AutoScrollPosition reads as a negative offset but is set as a positive one. Location.Y
    ''' already moves with the scroll, so subtracting the current Y gives the design position. If
    ''' the panel is scrolled 40 down, a control at 144 reads 104, and 104 - (-40) = 144.
    ''' </summary>
    Public Sub AutoScrollForm()

        ' If the Panel is not showing all of the control,
        ' automatically scroll to it
        Me.Panel1.AutoScrollPosition = _
            New Point(0, yPos - Me.Panel1.AutoScrollPosition.Y)

    End Sub

    Private Sub dtpAppointmentTime_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpAppointmentTime.GotFocus

        ' Showing the SIP fires EnabledChanged, so sipChange shrinks the panel before
        ' AutoScrollForm runs.
        InputPanel1.Enabled = True

        ' Get the y-coordinate of the control
        yPos = dtpAppointmentTime.Location.Y

        ' Scroll the panel to the control
        AutoScrollForm()

    End Sub

    Private Sub cmbDoctor_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbDoctor.GotFocus

        InputPanel1.Enabled = True

        ' Get the y-coordinate of the control
        yPos = cmbDoctor.Location.Y

        ' Scroll the panel to the control
        AutoScrollForm()

    End Sub

    Private Sub cmbPatient_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPatient.GotFocus

        InputPanel1.Enabled = True

        ' Get the y-coordinate of the control
        yPos = cmbPatient.Location.Y

        ' Scroll the panel to the control
        AutoScrollForm()

    End Sub

    Private Sub cmbSurgery_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSurgery.GotFocus

        InputPanel1.Enabled = True

        ' Get the y-coordinate of the control
        yPos = cmbSurgery.Location.Y

        ' Scroll the panel to the control
        AutoScrollForm()

    End Sub

    Private Sub dtpAppointmentDate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpAppointmentDate.GotFocus

        InputPanel1.Enabled = True

        ' Get the y-coordinate of the control
        yPos = dtpAppointmentDate.Location.Y

        ' Scroll the panel to the control
        AutoScrollForm()

    End Sub
End Class
