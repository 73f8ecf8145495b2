Imports System.Threading

Public Class StartTests

    ' Runs the program's own Sub Main on a thread of its own and answers its main window.
    Private Shared Sub StartProgram(ByVal answer As Action(Of frmMain))
        ' An exception thrown on the program's thread would not reach the test, so it is kept here
        ' and rethrown after Join.
        Dim failure As Exception = Nothing
        Dim thread As New Thread(Sub()
                                     Try
                                         ' The answer is queued before Main runs, so its timer is
                                         ' already waiting when the main window shows; closing the
                                         ' window lets Main return.
                                         WhenShown(Of frmMain)(Sub(frm)
                                                                   answer(frm)
                                                                   frm.Close()
                                                               End Sub)
                                         mdlGlobals.Main()
                                     Catch ex As Exception
                                         failure = ex
                                     End Try
                                 End Sub)
        ' The forms need a single-threaded apartment.
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        ' Join blocks until Main has returned.
        thread.Join()
        If failure IsNot Nothing Then Throw failure
    End Sub

    <Fact>
    Public Sub StartCreatesTheDatabaseAndListsItsRows()
        Dim database As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MedicalRecords.sdf")
        ' With the file gone, the first start must create the database itself.
        IO.File.Delete(database)
        ' Starts at -1, so an answer that never runs fails the check against 0.
        Dim patients As Integer = -1
        StartProgram(Sub(frm) patients = frm.lstPatient.Items.Count)
        Assert.True(IO.File.Exists(database))
        Assert.Equal(0, patients)

        Execute("INSERT INTO tblPatient (PatientFirstName, PatientSurname) VALUES ('Ann', 'Lee')")
        Execute("INSERT INTO tblDoctor (DoctorName) VALUES ('Dr Who')")
        Dim shown As New List(Of String)
        StartProgram(Sub(frm)
                         shown.Add(frm.lstPatient.GetItemText(frm.lstPatient.Items(0)))
                         shown.Add(frm.lstDoctor.GetItemText(frm.lstDoctor.Items(0)))
                     End Sub)
        ' Rows inserted between the two starts must be listed by the second start.
        Assert.Equal({"Ann Lee", "Dr Who"}, shown)
    End Sub

End Class
