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

    <Fact>
    Public Sub AppointmentIsAddedForThePatient()
        Run(Sub() AddAppointment(MainWindowWithRecords(), 1, 2, #3/5/2027 2:30:00 PM#))
        Dim row As DataRow = Query("SELECT PatientID, DoctorID, SurgeryID, AppointmentDate, AppointmentTime FROM tblDoctorPatient").Rows(0)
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

    <Fact>
    Public Sub AppointmentIsEditedFromThePatientsList()
        Dim shown As New List(Of Date)
        Dim messages As New List(Of String)
        Run(Sub()
                Dim main As frmMain = MainWindowWithRecords()
                AddAppointment(main, 0, 1, #3/5/2027 2:30:00 PM#)
                OpenPatient(main, 0, Sub(summary)
                                         WhenShown(Of frmPatientDoctorSummary)(Sub(list)
                                                                                   WhenShown(Of frmEditAppointment)(Sub(frm)
                                                                                                                        shown.Add(frm.dtpAppointmentDate.Value.Date)
                                                                                                                        shown.Add(frm.dtpAppointmentTime.Value)
                                                                                                                        frm.dtpAppointmentTime.Value = #1/1/2000 4:45:00 PM#
                                                                                                                        WhenMessage(messages)
                                                                                                                        Choose(frm, "Close")
                                                                                                                    End Sub)
                                                                                   Tap(list.dgPatientDoctorSummary)
                                                                               End Sub)
                                         Tap(summary.dgPatientDoctor)
                                     End Sub)
            End Sub)
        Assert.Equal(#3/5/2027#, shown(0))
        Assert.Equal("14:30", shown(1).ToString("HH:mm"))
        Assert.Equal({"1 record updated"}, messages)
        Assert.Equal(#1/1/2000 4:45:00 PM#, Query("SELECT AppointmentTime FROM tblDoctorPatient").Rows(0)(0))
    End Sub

End Class
