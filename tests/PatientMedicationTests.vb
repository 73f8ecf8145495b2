' A patient's medications: added from the patient's summary, listed, and edited.
Public Class PatientMedicationTests

    ''' <summary>
    ''' Opens the patient in the given row and adds a medication through Patient &gt; Add
    ''' Medication, filling every field the form has: the chosen medicine, a fixed start date, 28 in
    ''' the initial value box, 2 a day, and active. The form's handler is registered before the menu
    ''' choice that opens it, so it is in place when the form appears.
    ''' </summary>
    Private Shared Sub AddMedication(ByVal main As frmMain, ByVal row As Integer, ByVal medicationID As Integer)
        OpenPatient(main, row, Sub(summary)
                                   WhenShown(Of frmAddPatientMedication)(Sub(frm)
                                                                             frm.cmbMedication.SelectedValue = medicationID
                                                                             frm.dtpStartDate.Value = #4/1/2027#
                                                                             frm.txtInitialValue.Text = "28"
                                                                             frm.txtDailyQuantity.Text = "2"
                                                                             frm.chkActive.Checked = True
                                                                             Choose(frm, "Close")
                                                                         End Sub)
                                   Choose(summary, "Patient", "Add Medication")
                               End Sub)
    End Sub

    ' The medicine opens blank. Close with no medicine chosen asks for one and saves nothing; with
    ' one it saves it.
    <Fact>
    Public Sub MedicationIsAddedForThePatient()
        Dim messages As New List(Of String)
        Run(Sub()
                Dim main As frmMain = MainWindowWithRecords()
                ' Only the medicine combo is handed over, so one blank text is recorded for it
                ' before Close is tried with nothing chosen.
                CloseWithNothingChosen(Of frmAddPatientMedication)(main, 1, "Add Medication", messages, Function(frm) {frm.cmbMedication})
                ' Row 1 of the patient list is the patient with ID 2, as the saved row shows.
                AddMedication(main, 1, 3)
            End Sub)
        Assert.Equal({"", "Choose a patient and a medicine"}, messages)
        Dim rows As DataRowCollection = Query("SELECT PatientID, MedicationID, Active, InitialStock, DailyQuantity, StartDate FROM tblPatientMedication").Rows
        Assert.Equal(1, rows.Count)
        Dim row As DataRow = rows(0)
        ' The initial value box lands in InitialStock and the daily quantity in DailyQuantity, so
        ' the row reads patient 2, medicine 3, active, 28, 2 and the start date set by
        ' AddMedication.
        Assert.Equal({2, 3, True, 28, 2, #4/1/2027#}, row.ItemArray)
    End Sub

    ' A tap on the empty list opens nothing; a tap on a medication edits it, and the tapped cells
    ' show no edit box when the lists open again.
    <Fact>
    Public Sub MedicationIsEditedFromThePatientsList()
        Dim shown As New List(Of Object)
        Dim messages As New List(Of String)
        Run(Sub()
                Dim main As frmMain = MainWindowWithRecords()
                ' The first patient has no medication yet, so both taps land on empty grids.
                ' Tapping the summary's grid opens the list, and the list is closed from its own
                ' menu because no edit form is expected.
                OpenPatient(main, 0, Sub(summary)
                                         WhenShown(Of frmPatientMedicationSummary)(Sub(list)
                                                                                       Tap(list.dgPatientMedicationSummary)
                                                                                       Choose(list, "Close")
                                                                                   End Sub)
                                         Tap(summary.dgPatientMedication)
                                     End Sub)
                AddMedication(main, 0, 2)
                OpenPatient(main, 0, Sub(summary)
                                         WhenShown(Of frmPatientMedicationSummary)(Sub(list)
                                                                                       ' Medication 2 reads back as Statin in the first row
                                                                                       ' of the list.
                                                                                       shown.Add(CType(list.dgPatientMedicationSummary.DataSource, DataTable).Rows(0)("MedicationTitle"))
                                                                                       ' The edit form records what it loaded before the
                                                                                       ' daily quantity is changed to 3, so the shown
                                                                                       ' values come from the saved row, not from the new
                                                                                       ' input.
                                                                                       WhenShown(Of frmEditPatientMedication)(Sub(frm)
                                                                                                                                  shown.AddRange({frm.chkActive.CheckState, frm.dtpStartDate.Value.Date, frm.txtDailyQuantity.Text})
                                                                                                                                  frm.txtDailyQuantity.Text = "3"
                                                                                                                                  WhenMessage(messages)
                                                                                                                                  Choose(frm, "Close")
                                                                                                                              End Sub)
                                                                                       ' Column 4 of the list's first row opens the edit
                                                                                       ' form whose handler is registered just above.
                                                                                       TapCell(list.dgPatientMedicationSummary, 0, 4)
                                                                                   End Sub)
                                         Tap(summary.pbxMedication)
                                         TapCell(summary.dgPatientMedication, 0, 0)
                                     End Sub)
                ' The third open checks both grids again: an edit box left by the earlier cell
                ' taps would show up as text here instead of the empty strings expected.
                OpenPatient(main, 0, Sub(summary)
                                         WhenShown(Of frmPatientMedicationSummary)(Sub(list)
                                                                                       shown.Add(EditBoxText(list.dgPatientMedicationSummary))
                                                                                       Choose(list, "Close")
                                                                                   End Sub)
                                         Tap(summary.pbxMedication)
                                         shown.Add(EditBoxText(summary.dgPatientMedication))
                                         TapCell(summary.dgPatientMedication, 0, 0)
                                     End Sub)
            End Sub)
        ' In order: the listed title, the loaded active state, start date and quantity, then the
        ' empty edit boxes of the list and of the summary grid.
        Assert.Equal({"Statin", CheckState.Checked, #4/1/2027#, "2", "", ""}, shown)
        Assert.Equal({"1 record updated"}, messages)
        ' Adding 0 makes the engine return both columns as integer values, read here as Long: the
        ' edit keeps Active at 1 and saves the new quantity 3.
        Assert.Equal({1L, 3L}, Query("SELECT Active + 0, DailyQuantity + 0 FROM tblPatientMedication").Rows(0).ItemArray)
    End Sub

End Class
