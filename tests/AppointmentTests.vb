' A patient's appointments: added from the patient's summary, listed per patient, and edited.
Public Class AppointmentTests

    ' Adds an appointment for the patient in the given row with Patient > Add Appointment.
    Private Shared Sub AddAppointment(ByVal main As frmMain, ByVal row As Integer, ByVal doctorID As Integer, ByVal at As Date)
        OpenPatient(main, row, Sub(summary)
                                   WhenShown(Of frmAddAppointment)(Sub(frm)
                                                                       frm.cmbDoctor.SelectedValue = doctorID
                                                                       frm.cmbSurgery.SelectedValue = 2
                                                                       frm.dtpAppointmentDate.Value = at
                                                                       frm.dtpAppointmentTime.Value = at
                                                                       Choose(frm, "Close")
                                                                   End Sub)
                                   Choose(summary, "Patient", "Add Appointment")
                               End Sub)
    End Sub

    ' The doctor and surgery open blank. Close with no doctor chosen asks for one and saves nothing;
    ' with one it saves the appointment.
    <Fact>
    Public Sub AppointmentIsAddedForThePatient()
        Dim messages As New List(Of String)
        Run(Sub()
                Dim main As frmMain = MainWindowWithRecords()
                CloseWithNothingChosen(Of frmAddAppointment)(main, 1, "Add Appointment", messages, Function(frm) {frm.cmbDoctor, frm.cmbSurgery})
                AddAppointment(main, 1, 2, #3/5/2027 2:30:00 PM#)
            End Sub)
        Assert.Equal({"", "", "Choose a patient and a doctor"}, messages)
        Dim rows As DataRowCollection = Query("SELECT PatientID, DoctorID, SurgeryID, AppointmentDate, AppointmentTime FROM tblDoctorPatient").Rows
        Assert.Equal(1, rows.Count)
        Dim row As DataRow = rows(0)
        Assert.Equal({2, 2, 2}, {row(0), row(1), row(2)})
        Assert.Equal(#3/5/2027#, row(3))
        Assert.Equal(#1/1/2000 2:30:00 PM#, row(4))
    End Sub

    <Fact>
    Public Sub EachPatientListsOnlyTheirOwnAppointments()
        Dim counts As New List(Of Integer)
        Run(Sub()
                Dim main As frmMain = MainWindowWithRecords()
                AddAppointment(main, 0, 1, #3/5/2027 9:00:00 AM#)
                AddAppointment(main, 0, 2, #3/6/2027 9:00:00 AM#)
                AddAppointment(main, 1, 1, #3/7/2027 9:00:00 AM#)
                For row As Integer = 0 To 1
                    OpenPatient(main, row, Sub(summary) counts.Add(CType(summary.dgPatientDoctor.DataSource, DataTable).Rows.Count))
                Next
            End Sub)
        Assert.Equal({2, 1}, counts)
    End Sub

    ' Taps the first appointment of the patient in the given row, in the summary's grid and then in the
    ' list: any edit box an earlier tap left over either, and what the edit form loads, go to shown,
    ' and Close saves the new time.
    Private Shared Sub EditAppointment(ByVal main As frmMain, ByVal row As Integer, ByVal time As Date, _
            ByVal shown As List(Of Object), ByVal messages As List(Of String))
        OpenPatient(main, row, Sub(summary)
                                   WhenShown(Of frmPatientDoctorSummary)(Sub(list)
                                                                             WhenShown(Of frmEditAppointment)(Sub(frm)
                                                                                                                  shown.AddRange({frm.cmbPatient.SelectedValue, frm.cmbDoctor.SelectedValue, frm.dtpAppointmentDate.Value.Date, frm.dtpAppointmentTime.Value.ToString("HH:mm")})
                                                                                                                  frm.dtpAppointmentTime.Value = time
                                                                                                                  WhenMessage(messages)
                                                                                                                  Choose(frm, "Close")
                                                                                                              End Sub)
                                                                             shown.Add(EditBoxText(list.dgPatientDoctorSummary))
                                                                             TapCell(list.dgPatientDoctorSummary, 0, 6)
                                                                         End Sub)
                                   Tap(summary.pbxDoctor)
                                   shown.Add(EditBoxText(summary.dgPatientDoctor))
                                   TapCell(summary.dgPatientDoctor, 0, 0)
                               End Sub)
    End Sub

    ' A tap on the empty list opens nothing; a tap on an appointment edits it, and the cells tapped
    ' for one patient show no edit box over the next patient's grids.
    <Fact>
    Public Sub AppointmentIsEditedFromThePatientsList()
        Dim shown As New List(Of Object)
        Dim messages As New List(Of String)
        Run(Sub()
                Dim main As frmMain = MainWindowWithRecords()
                OpenPatient(main, 0, Sub(summary)
                                         WhenShown(Of frmPatientDoctorSummary)(Sub(list)
                                                                                   Tap(list.dgPatientDoctorSummary)
                                                                                   Choose(list, "Close")
                                                                               End Sub)
                                         Tap(summary.dgPatientDoctor)
                                     End Sub)
                AddAppointment(main, 1, 2, #3/6/2027 9:00:00 AM#)
                AddAppointment(main, 0, 1, #3/5/2027 2:30:00 PM#)
                EditAppointment(main, 1, #1/1/2000 10:15:00 AM#, shown, messages)
                EditAppointment(main, 0, #1/1/2000 4:45:00 PM#, shown, messages)
            End Sub)
        Assert.Equal({"", "", 2, 2, #3/6/2027#, "09:00", "", "", 1, 1, #3/5/2027#, "14:30"}, shown)
        Assert.Equal({"1 record updated", "1 record updated"}, messages)
        Dim rows As DataRowCollection = Query("SELECT PatientID, DoctorID, AppointmentTime FROM tblDoctorPatient").Rows
        Assert.Equal({2, 2, #1/1/2000 10:15:00 AM#}, rows(0).ItemArray)
        Assert.Equal({1, 1, #1/1/2000 4:45:00 PM#}, rows(1).ItemArray)
    End Sub

End Class
