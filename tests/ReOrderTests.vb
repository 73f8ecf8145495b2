' Re-orders of a patient's medication: added from the patient's summary, listed and edited.
Public Class ReOrderTests

    ' Patient > Reorder Medication for the first patient; the answer fills the form.
    Private Shared Sub AddReOrder(ByVal main As frmMain, ByVal fill As Action(Of frmReOrderMedication))
        OpenPatient(main, 0, Sub(summary)
                                 WhenShown(Of frmReOrderMedication)(Sub(frm)
                                                                        fill(frm)
                                                                        Choose(frm, "Close")
                                                                    End Sub)
                                 Choose(summary, "Patient", "Reorder Medication")
                             End Sub)
    End Sub

    Private Shared filled As Date

    Private Shared Sub ChooseAll(ByVal frm As frmReOrderMedication)
        frm.cmbMedication.SelectedValue = 2
        frm.cmbDoctor.SelectedValue = 2
        frm.cmbSurgery.SelectedValue = 1
        frm.cmbPharmacy.SelectedValue = 1
        frm.dtpRequest.Focus()
        ' A change of the fill date is what makes it count.
        frm.dtpFilled.Value = frm.dtpFilled.Value.AddDays(1)
        filled = frm.dtpFilled.Value.Date
        frm.txtFillQuantity.Focus()
        frm.txtFillQuantity.Text = "28"
    End Sub

    Private Shared Function ReOrders() As DataTable
        Return Query("SELECT PatientID, MedicationID, DoctorID, SurgeryID, PharmacyID, RefillDate, RefillQty, ReOrderDate IS NULL FROM tblReOrderMedication")
    End Function

    ' The second re-order opens with blank combos after the first, and what is left blank is saved
    ' as NULL.
    <Fact>
    Public Sub ReOrderKeepsWhatIsChosenAndLeavesTheRestNull()
        Dim shown As New List(Of String)
        Run(Sub()
                Dim main As frmMain = MainWindowWithRecords()
                AddReOrder(main, AddressOf ChooseAll)
                AddReOrder(main, Sub(frm)
                                     shown.AddRange({frm.cmbMedication.Text, frm.cmbDoctor.Text, frm.cmbSurgery.Text, frm.cmbPharmacy.Text})
                                     frm.cmbMedication.SelectedValue = 3
                                     frm.txtFillQuantity.Text = ""
                                 End Sub)
            End Sub)
        Assert.Equal({"", "", "", ""}, shown)
        Dim rows As DataRowCollection = ReOrders().Rows
        Assert.Equal({1, 2, 2, 1, 1, filled, 28, 0L}, rows(0).ItemArray)
        Assert.Equal({1, 3, DBNull.Value, DBNull.Value, DBNull.Value, DBNull.Value, DBNull.Value, 1L}, rows(1).ItemArray)
    End Sub

    ' Taps the doctor of the re-order in the given row of Show Reorders and changes only that, leaving
    ' the request date picker focused when asked: the list, any edit box left over it, and the form as
    ' shown go to shown, then the count of rows the list holds after the edit.
    Private Shared Sub EditReOrder(ByVal main As frmMain, ByVal row As Integer, ByVal doctorID As Integer, _
            ByVal shown As List(Of Object), ByVal messages As List(Of String), Optional ByVal focusRequest As Boolean = False)
        OpenPatient(main, 0, Sub(summary)
                                 WhenShown(Of frmReOrderSummary)(Sub(list)
                                                                     Dim table As DataTable = CType(list.dgReOrderSummary.DataSource, DataTable)
                                                                     shown.Add(table.Rows(row)("MedicationTitle"))
                                                                     WhenShown(Of frmReOrderMedication)(Sub(frm)
                                                                                                            shown.AddRange({frm.cmbMedication.SelectedValue, frm.cmbDoctor.SelectedValue, frm.cmbPharmacy.SelectedValue, frm.txtFillQuantity.Text})
                                                                                                            frm.cmbDoctor.SelectedValue = doctorID
                                                                                                            If focusRequest Then frm.dtpRequest.Focus()
                                                                                                            WhenMessage(messages)
                                                                                                            Choose(frm, "Close")
                                                                                                        End Sub)
                                                                     shown.Add(EditBoxText(list.dgReOrderSummary))
                                                                     TapCell(list.dgReOrderSummary, row, 5)
                                                                     shown.Add(table.Rows.Count)
                                                                 End Sub)
                                 Choose(summary, "Patient", "Show Reorders")
                             End Sub)
    End Sub

    ' A tap on the empty list opens nothing. Then a re-order's doctor is edited, another is added,
    ' and that one is edited: each edit keeps the dates and quantity it does not touch. The request
    ' date picker, left focused by the first edit, sets no date for the re-order added or edited next,
    ' and the doctor cell it tapped is left without an edit box.
    <Fact>
    Public Sub ReOrderIsEditedFromTheList()
        Dim shown As New List(Of Object)
        Dim messages As New List(Of String)
        Run(Sub()
                Dim main As frmMain = MainWindowWithRecords()
                OpenPatient(main, 0, Sub(summary)
                                         WhenShown(Of frmReOrderSummary)(Sub(list)
                                                                             Tap(list.dgReOrderSummary)
                                                                             Choose(list, "Close")
                                                                         End Sub)
                                         Choose(summary, "Patient", "Show Reorders")
                                     End Sub)
                AddReOrder(main, AddressOf ChooseAll)
                EditReOrder(main, 0, 1, shown, messages, True)
                AddReOrder(main, Sub(frm)
                                     frm.cmbMedication.SelectedValue = 3
                                     frm.cmbDoctor.SelectedValue = 1
                                     frm.cmbPharmacy.SelectedValue = 1
                                     frm.txtFillQuantity.Text = ""
                                 End Sub)
                EditReOrder(main, 1, 2, shown, messages)
            End Sub)
        Assert.Equal({"Statin", "", 2, 2, 1, "28", 1, "Insulin", "", 3, 1, 1, "", 2}, shown)
        Assert.Equal({"1 record updated", "1 record updated"}, messages)
        Dim rows As DataRowCollection = ReOrders().Rows
        Assert.Equal({1, 2, 1, 1, 1, filled, 28, 0L}, rows(0).ItemArray)
        Assert.Equal({1, 3, 2, DBNull.Value, 1, DBNull.Value, DBNull.Value, 1L}, rows(1).ItemArray)
    End Sub

End Class
