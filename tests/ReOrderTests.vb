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

    <Fact>
    Public Sub ReOrderKeepsWhatIsChosenAndLeavesTheRestNull()
        Run(Sub()
                Dim main As frmMain = MainWindowWithRecords()
                AddReOrder(main, AddressOf ChooseAll)
                AddReOrder(main, Sub(frm)
                                     frm.cmbMedication.SelectedValue = 3
                                     frm.txtFillQuantity.Text = ""
                                 End Sub)
            End Sub)
        Dim rows As DataRowCollection = ReOrders().Rows
        Assert.Equal({1, 2, 2, 1, 1, filled, 28, 0L}, rows(0).ItemArray)
        Assert.Equal({1, 3, DBNull.Value, DBNull.Value, DBNull.Value, DBNull.Value, DBNull.Value, 1L}, rows(1).ItemArray)
    End Sub

    ' Adds a re-order, then edits it from Show Reorders: the list and the form as shown.
    Private Shared Function AddAndEdit(ByVal main As frmMain, ByVal messages As List(Of String)) As List(Of Object)
        Dim shown As New List(Of Object)
        AddReOrder(main, AddressOf ChooseAll)
        OpenPatient(main, 0, Sub(summary)
                                 WhenShown(Of frmReOrderSummary)(Sub(list)
                                                                     shown.Add(CType(list.dgReOrderSummary.DataSource, DataTable).Rows(0)("PharmacyName"))
                                                                     WhenShown(Of frmReOrderMedication)(Sub(frm)
                                                                                                            shown.AddRange({frm.cmbMedication.SelectedValue, frm.cmbDoctor.SelectedValue, frm.cmbPharmacy.SelectedValue})
                                                                                                            frm.txtFillQuantity.Text = "56"
                                                                                                            WhenMessage(messages)
                                                                                                            Choose(frm, "Close")
                                                                                                        End Sub)
                                                                     Tap(list.dgReOrderSummary)
                                                                 End Sub)
                                 Choose(summary, "Patient", "Show Reorders")
                             End Sub)
        Return shown
    End Function

    <Fact>
    Public Sub ReOrderIsEditedFromTheList()
        Dim shown As List(Of Object) = Nothing
        Dim messages As New List(Of String)
        Run(Sub() shown = AddAndEdit(MainWindowWithRecords(), messages))
        Assert.Equal({"Boots", 2, 2, 1}, shown)
        Assert.Equal({"1 record updated"}, messages)
        Assert.Equal(56, Assert.Single(ReOrders().Rows)("RefillQty"))
    End Sub

    <Fact>
    Public Sub NewReOrderAfterAnEditAddsARow()
        Run(Sub()
                Dim main As frmMain = MainWindowWithRecords()
                AddAndEdit(main, New List(Of String))
                AddReOrder(main, Sub(frm) frm.cmbMedication.SelectedValue = 3)
            End Sub)
        Dim rows As DataRowCollection = ReOrders().Rows
        Assert.Equal(2, rows.Count)
        Assert.Equal({56, 3}, {rows(0)("RefillQty"), rows(1)("MedicationID")})
    End Sub

End Class
