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

    ' Edits the re-order in the given row of Show Reorders: the list and the form as shown go to
    ' shown, and Close saves a new quantity.
    Private Shared Sub EditReOrder(ByVal main As frmMain, ByVal row As Integer, ByVal shown As List(Of Object), ByVal messages As List(Of String))
        OpenPatient(main, 0, Sub(summary)
                                 WhenShown(Of frmReOrderSummary)(Sub(list)
                                                                     shown.Add(CType(list.dgReOrderSummary.DataSource, DataTable).Rows(row)("MedicationTitle"))
                                                                     WhenShown(Of frmReOrderMedication)(Sub(frm)
                                                                                                            shown.AddRange({frm.cmbMedication.SelectedValue, frm.cmbDoctor.SelectedValue, frm.cmbPharmacy.SelectedValue})
                                                                                                            frm.txtFillQuantity.Text = "56"
                                                                                                            WhenMessage(messages)
                                                                                                            Choose(frm, "Close")
                                                                                                        End Sub)
                                                                     list.dgReOrderSummary.CurrentCell = New DataGridCell(row, 1)
                                                                     Tap(list.dgReOrderSummary)
                                                                 End Sub)
                                 Choose(summary, "Patient", "Show Reorders")
                             End Sub)
    End Sub

    ' Edits a re-order, adds another, and edits that one.
    <Fact>
    Public Sub ReOrderIsEditedFromTheList()
        Dim shown As New List(Of Object)
        Dim messages As New List(Of String)
        Run(Sub()
                Dim main As frmMain = MainWindowWithRecords()
                AddReOrder(main, AddressOf ChooseAll)
                EditReOrder(main, 0, shown, messages)
                AddReOrder(main, Sub(frm)
                                     frm.cmbMedication.SelectedValue = 3
                                     frm.cmbDoctor.SelectedValue = 1
                                     frm.cmbPharmacy.SelectedValue = 1
                                 End Sub)
                EditReOrder(main, 1, shown, messages)
            End Sub)
        Assert.Equal({"Statin", 2, 2, 1, "Insulin", 3, 1, 1}, shown)
        Assert.Equal({"1 record updated", "1 record updated"}, messages)
        Dim rows As DataRowCollection = ReOrders().Rows
        Assert.Equal({56, 2, 2}, {rows(0)("RefillQty"), rows(0)("MedicationID"), rows(0)("DoctorID")})
        Assert.Equal({56, 3, 1}, {rows(1)("RefillQty"), rows(1)("MedicationID"), rows(1)("DoctorID")})
    End Sub

End Class
