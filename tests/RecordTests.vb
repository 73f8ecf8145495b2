' Patients, doctors, surgeries, pharmacies and medications: added, viewed and edited from the main
' window, and saved in MedicalRecords.sdf.
Public Class RecordTests

    ' Adds a record with the list's Add, opens it with View and edits it from its summary.
    Private Shared Sub AddViewEdit(Of TAdd As Form, TSummary As Form, TEdit As Form)(ByVal list As Integer, _
            ByVal typeIn As Action(Of TAdd), ByVal change As Action(Of TEdit), ByVal ParamArray editMenu() As String)
        ' Selects the tab for the record kind, adds through Add, then reopens the record with
        ' View. Each form's handler is registered before the main-window choice that shows it, and
        ' the summary's handler only picks the edit menu path.
        Run(Sub()
                Dim main As frmMain = MainWindow()
                main.tabMain.SelectedIndex = list
                WhenShown(Of TAdd)(Sub(frm)
                                       typeIn(frm)
                                       Choose(frm, "Close")
                                   End Sub)
                Choose(main, "Add")
                ' The summary and edit handlers are both set before View, because the edit form is
                ' opened from inside the summary.
                WhenShown(Of TSummary)(Sub(frm) Choose(frm, editMenu))
                WhenShown(Of TEdit)(Sub(frm)
                                        change(frm)
                                        Choose(frm, "Close")
                                    End Sub)
                Choose(main, "View")
            End Sub)
    End Sub

    <Fact>
    Public Sub PatientIsAddedViewedAndEdited()
        ' Tab 0 is the patient list. The name comes from the add form and the town from the edit
        ' form, so the three columns show that both saves happened.
        AddViewEdit(Of frmAddPatient, frmSummaryPatient, frmEditPatient)(0, _
            Sub(frm)
                frm.txtPatientFirstName.Text = "Ann"
                frm.txtPatientSurname.Text = "Lee"
            End Sub, Sub(frm) frm.PatientTownTextBox.Text = "Leeds", "Patient", "Edit Details")
        Dim row As DataRow = Query("SELECT PatientFirstName, PatientSurname, PatientTown FROM tblPatient").Rows(0)
        Assert.Equal({"Ann", "Lee", "Leeds"}, row.ItemArray)
    End Sub

    <Fact>
    Public Sub DoctorIsAddedViewedAndEdited()
        ' The edit replaces the name typed at add time, so a single row with the new name shows
        ' that the edit updated rather than inserted.
        AddViewEdit(Of frmAddDoctor, frmSummaryDoctor, frmEditDoctor)(1, Sub(frm) frm.txtDoctorName.Text = "Dr Who", _
            Sub(frm) frm.DoctorNameTextBox.Text = "Dr No", "Edit")
        Assert.Equal("Dr No", Query("SELECT DoctorName FROM tblDoctor").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub SurgeryIsAddedViewedAndEdited()
        AddViewEdit(Of frmAddSurgery, frmSummarySurgery, frmEditSurgery)(2, Sub(frm) frm.txtSurgeryName.Text = "Elm Street", _
            Sub(frm) frm.SurgeryPhoneTextBox.Text = "0113", "Edit")
        Assert.Equal({"Elm Street", "0113"}, Query("SELECT SurgeryName, SurgeryPhone FROM tblSurgery").Rows(0).ItemArray)
    End Sub

    <Fact>
    Public Sub PharmacyIsAddedViewedAndEdited()
        ' The add form's phone box is saved in PharmacyNumber, and the name is set only by the
        ' edit.
        AddViewEdit(Of frmAddPharmacy, frmSummaryPharmacy, frmEditPharmacy)(3, Sub(frm) frm.txtPharmacyPhone.Text = "0114", _
            Sub(frm) frm.PharmacyNameTextBox.Text = "Boots", "Edit")
        Assert.Equal({"Boots", "0114"}, Query("SELECT PharmacyName, PharmacyNumber FROM tblPharmacy").Rows(0).ItemArray)
    End Sub

    <Fact>
    Public Sub MedicationIsAddedViewedAndEdited()
        AddViewEdit(Of frmAddMedication, frmSummaryMedication, frmEditMedication)(4, Sub(frm) frm.txtMedicationTitle.Text = "Aspirin", _
            Sub(frm) frm.MedicationStrengthTextBox.Text = "75mg", "Edit")
        Assert.Equal({"Aspirin", "75mg"}, Query("SELECT MedicationTitle, MedicationStrength FROM tblMedication").Rows(0).ItemArray)
    End Sub

    <Fact>
    Public Sub SecondAddAddsAnotherRow()
        Run(Sub()
                Dim main As frmMain = MainWindow()
                main.tabMain.SelectedIndex = 1
                ' The same add form is opened twice with different names; two rows show that the
                ' second Add inserted a new doctor instead of overwriting the first.
                For Each name As String In {"Dr Who", "Dr No"}
                    WhenShown(Of frmAddDoctor)(Sub(frm)
                                                   frm.txtDoctorName.Text = name
                                                   Choose(frm, "Close")
                                               End Sub)
                    Choose(main, "Add")
                Next
            End Sub)
        Assert.Equal(2, Query("SELECT * FROM tblDoctor").Rows.Count)
    End Sub

    <Fact>
    Public Sub FocusingAFieldRaisesTheKeyboardAndScrollsToIt()
        Dim heights As New List(Of Integer)
        Run(Sub()
                Dim main As frmMain = MainWindowWithRecords()
                WhenShown(Of frmAddPatient)(Sub(frm)
                                                frm.txtPatientMobileNo.Focus()
                                                ' Recording 0 when the input panel is off makes the
                                                ' check for 188 fail unless focusing the field
                                                ' raised the keyboard.
                                                heights.Add(If(frm.InputPanel1.Enabled, frm.Panel1.Height, 0))
                                                ' Bottom is read after the focus, so it shows where
                                                ' the field sits once the panel has scrolled.
                                                heights.Add(frm.txtPatientMobileNo.Bottom)
                                                Choose(frm, "Cancel")
                                            End Sub)
                Choose(main, "Add")
                ' The reused edit form, scrolled down on its first open, opens at the top again.
                main.lstPatient.SelectedIndex = 1
                ' The edit form is opened twice with its handlers registered afresh each time, so
                ' the scroll position at the start of each open can be compared.
                For open As Integer = 1 To 2
                    WhenShown(Of frmSummaryPatient)(Sub(frm) Choose(frm, "Patient", "Edit Details"))
                    WhenShown(Of frmEditPatient)(Sub(frm)
                                                     ' The first open records heights(2) before the focus
                                                     ' and heights(3) after it; the second open's first
                                                     ' value is heights(4).
                                                     heights.Add(frm.Panel1.AutoScrollPosition.Y)
                                                     frm.PatientMobileNoTextBox.Focus()
                                                     heights.Add(frm.Panel1.AutoScrollPosition.Y)
                                                     ' The selected patient, index 1 in the list, is the
                                                     ' one with ID 2, whose date is read back after the
                                                     ' loop.
                                                     frm.dtpPatientDoB.Value = New Date(1990, 2, 3)
                                                     Choose(frm, "Close")
                                                 End Sub)
                    Choose(main, "View")
                Next
            End Sub)
        ' The field sits at 193 to 219, under the keyboard until the panel scrolls.
        Assert.Equal(188, heights(0))
        ' The field's bottom must lie within the 188 left above the keyboard.
        Assert.InRange(heights(1), 0, 188)
        ' The second open starts where the first did, at the first field, not at the mobile number.
        Assert.NotEqual(heights(2), heights(3))
        Assert.Equal(heights(2), heights(4))
        ' The summary's own date picker, closed after the edit, keeps Bob's edited date.
        Assert.Equal(New Date(1990, 2, 3), Query("SELECT PatientDoB FROM tblPatient WHERE PatientID = 2").Rows(0)(0))
    End Sub

    ' Cancel with a patient listed: the closed form's date picker must not take that patient's date.
    <Fact>
    Public Sub CancelledAddSavesNothing()
        Run(Sub()
                Dim main As frmMain = MainWindow()
                ' The patient is written straight to the table and LoadRecords lists it, so the
                ' main list holds one item before Add is tried.
                Execute("INSERT INTO tblPatient (PatientFirstName, PatientSurname, PatientDoB) VALUES ('Ann', 'Lee', '19800101')")
                main.LoadRecords()
                main.tabMain.SelectedIndex = 0
                WhenShown(Of frmAddPatient)(Sub(frm)
                                                frm.txtPatientFirstName.Text = "Bob"
                                                Choose(frm, "Cancel")
                                            End Sub)
                Choose(main, "Add")
                ' Still one item after Cancel: the typed name was neither saved nor listed.
                Assert.Equal(1, main.lstPatient.Items.Count)
            End Sub)
        Assert.Equal(1, Query("SELECT * FROM tblPatient").Rows.Count)
    End Sub

    <Fact>
    Public Sub FailedSaveShowsTheEngineError()
        Dim messages As New List(Of String)
        Run(Sub()
                Dim main As frmMain = MainWindow()
                ' The trigger aborts every insert into tblMedication with its own text, so the add
                ' form's save fails inside the engine.
                Execute("CREATE TRIGGER refuse BEFORE INSERT ON tblMedication BEGIN SELECT RAISE(ABORT, 'refused by the engine'); END")
                main.tabMain.SelectedIndex = 4
                WhenShown(Of frmAddMedication)(Sub(frm)
                                                   frm.txtMedicationTitle.Text = "Aspirin"
                                                   Choose(frm, "Close")
                                               End Sub)
                ' Registered before Add so that the error box shown during the save is captured.
                WhenMessage(messages)
                Choose(main, "Add")
            End Sub)
        ' Exactly one message, carrying the trigger's text, and no row saved.
        Assert.Contains("refused by the engine", Assert.Single(messages))
        Assert.Equal(0, Query("SELECT * FROM tblMedication").Rows.Count)
    End Sub

End Class
