' Edits one tblPatientMedication row, the one whose PatientMedicationID equals
' cntPatientMedication. On load it fills the patient and medication lookup tables, reads the row
' into dtPatientMedication and copies its columns by position into the controls. The Close menu
' writes the control values back with a parameterized UPDATE, shows how many rows changed and
' closes the form, while Cancel closes without writing. When one of the six input controls gets
' focus, its handler enables InputPanel1 and scrolls Panel1 to that control, and sipChange shrinks
' Panel1 while the input panel is enabled.
Imports System.Data.SqlServerCe
Public Class frmEditPatientMedication

    Private connString As String
    Private connection As New SqlCeConnection
    Private command As New SqlCeCommand
    Private adapter As New SqlCeDataAdapter
    Private sql As String
    Private dtPatientMedication As New DataTable

    Private Sub mnuClose_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) Handles mnuClose.Click

        ' Each save builds its own connection to MedicalRecords.sdf in the strStartUp folder.
        connString = "Persist Security Info=False; Data Source=" & _
        strStartUp & "\MedicalRecords.sdf"
        connection = New SqlCeConnection(connString)
        ' The connection opens before the Try, so the Finally closes it only after a successful
        ' open.
        connection.Open()
        Try
            sql = "UPDATE tblPatientMedication "
            sql = sql & "SET PatientID = @PatientID"
            sql = sql & ", MedicationID = @MedicationID"
            sql = sql & ", StartDate = @StartDate"
            sql = sql & ", Active = @Active"
            sql = sql & ", DailyQuantity = @DailyQuantity"
            sql = sql & ", InitialStock = @InitialStock"

            sql = sql & " WHERE tblPatientMedication.PatientMedicationID = @PatientMedicationID"

            command = New SqlCeCommand(sql, connection)
            ' Val reads only the leading number, so text such as "3 tabs" gives 3 and text with no
            ' leading digits gives 0.
            command.Parameters.AddWithValue("@PatientID", Val(cmbPatient.SelectedValue))
            command.Parameters.AddWithValue("@MedicationID", Val(cmbMedication.SelectedValue))
            command.Parameters.AddWithValue("@StartDate", dtpStartDate.Value.Date)
            ' CheckState becomes an integer: 0 for unchecked, 1 for checked and 2 for
            ' indeterminate.
            command.Parameters.AddWithValue("@Active", CInt(chkActive.CheckState))
            command.Parameters.AddWithValue("@DailyQuantity", Val(txtDailyQuantity.Text))
            command.Parameters.AddWithValue("@InitialStock", Val(txtInitialValue.Text))
            command.Parameters.AddWithValue("@PatientMedicationID", cntPatientMedication)
            ' ExecuteNonQuery returns the number of affected rows, which is 0 if no row has that
            ' PatientMedicationID.
            sqlResult = command.ExecuteNonQuery()
            MessageBox.Show(sqlResult & " record updated")
        Finally
            connection.Close()
        End Try

        ' This runs only if the update did not throw, so a failed save leaves the form open.
        Me.Close()
    End Sub

    Private Sub mnuCancel_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) _
                                Handles mnuCancel.Click

        Me.Close()
    End Sub

    Private Sub frmEditPatientMedication_Load(ByVal sender As Object, _
                                             ByVal e As System.EventArgs) _
                                             Handles MyBase.Load

        Me.TblMedicationTableAdapter.Fill(Me.DsMedicalRecords.tblMedication)

        Me.TblPatientTableAdapter.Fill(Me.DsMedicalRecords.tblPatient)

        ' Clearing removes rows from any earlier fill, so Rows(0) below is the row fetched now.
        dtPatientMedication.Clear()

        ' The handler is called directly so that Panel1 fits the current input panel state before
        ' any control takes focus.
        sipChange(sender, e)

        connString = "Persist Security Info=False; Data Source=" & _
        strStartUp & "\MedicalRecords.sdf"
        connection = New SqlCeConnection(connString)
        connection.Open()
        sql = "SELECT tblPatientMedication.PatientMedicationID, tblPatientMedication.MedicationID,"
        sql = sql & " tblPatientMedication.PatientID, tblPatientMedication.StartDate, "
        sql = sql & " tblPatientMedication.Active, tblPatientMedication.DailyQuantity, "
        sql = sql & " tblPatientMedication.InitialStock "
        sql = sql & " FROM tblPatientMedication"
        sql = sql & " WHERE tblPatientMedication.PatientMedicationID = @PatientMedicationID"

        command = New SqlCeCommand(sql, connection)
        command.Parameters.AddWithValue("@PatientMedicationID", cntPatientMedication)
        adapter.SelectCommand = command
        adapter.Fill(dtPatientMedication)
        connection.Close()

        ' The Item indexes follow the SELECT column order: 1 is MedicationID, 2 is PatientID, up
        ' to 6 for InitialStock. Rows(0) needs the query to have returned a row.
        cmbMedication.SelectedValue = dtPatientMedication.Rows(0).Item(1)
        cmbPatient.SelectedValue = dtPatientMedication.Rows(0).Item(2)
        dtpStartDate.Value = dtPatientMedication.Rows(0).Item(3)
        chkActive.Checked = dtPatientMedication.Rows(0).Item(4)
        txtDailyQuantity.Text = dtPatientMedication.Rows(0).Item(5)
        txtInitialValue.Text = dtPatientMedication.Rows(0).Item(6)


    End Sub

    Private Sub sipChange(ByVal sender As Object, _
                          ByVal e As System.EventArgs) _
                          Handles InputPanel1.EnabledChanged

        PanelHeight = InputPanel1.Bounds.Height
        If InputPanel1.Enabled Then
            ' For example, a UseableScreen of 268 with an 80-pixel input panel leaves Panel1 at
            ' 188.
            Panel1.Height = UseableScreen - PanelHeight
        Else
            Panel1.Height = UseableScreen
        End If

    End Sub

    Public Sub AutoScrollForm()
        ' AutoScrollPosition reads back a negative offset, and a child's Location.Y is measured
        ' from the scrolled view. Subtracting the offset gives the control's unscrolled position:
        ' scrolled 50 down with a control at Y 30 gives 80.
        Panel1.AutoScrollPosition = New Point(0, yPos - Panel1.AutoScrollPosition.Y)
    End Sub

    Private Sub chkActive_GotFocus(ByVal sender As Object, _
                                   ByVal e As System.EventArgs) Handles chkActive.GotFocus

        ' Enabling the input panel raises EnabledChanged, which resizes Panel1 through sipChange
        ' before the scroll.
        InputPanel1.Enabled = True
        yPos = chkActive.Location.Y
        AutoScrollForm()
    End Sub

    Private Sub cmbMedication_GotFocus(ByVal sender As Object, _
                                       ByVal e As System.EventArgs) Handles cmbMedication.GotFocus
        InputPanel1.Enabled = True
        yPos = cmbMedication.Location.Y
        AutoScrollForm()
    End Sub

    Private Sub cmbPatient_GotFocus(ByVal sender As Object, _
                                    ByVal e As System.EventArgs) Handles cmbPatient.GotFocus
        InputPanel1.Enabled = True
        yPos = cmbPatient.Location.Y
        AutoScrollForm()
    End Sub

    Private Sub dtpStartDate_GotFocus(ByVal sender As Object, _
                                      ByVal e As System.EventArgs) Handles dtpStartDate.GotFocus
        InputPanel1.Enabled = True
        yPos = dtpStartDate.Location.Y
        AutoScrollForm()
    End Sub

    Private Sub txtDailyQuantity_GotFocus(ByVal sender As Object, _
                                          ByVal e As System.EventArgs) Handles txtDailyQuantity.GotFocus
        InputPanel1.Enabled = True
        yPos = txtDailyQuantity.Location.Y
        AutoScrollForm()
    End Sub

    Private Sub txtInitialValue_GotFocus(ByVal sender As Object, _
                                         ByVal e As System.EventArgs) Handles txtInitialValue.GotFocus
        InputPanel1.Enabled = True
        yPos = txtInitialValue.Location.Y
        AutoScrollForm()
    End Sub

End Class
