' Adds or edits one medication reorder record in the MedicalRecords.sdf database. Load fills the
' lookup tables behind the combo boxes, then either starts with blank choices for a new reorder or
' reads the row whose ReorderID is cntPatientMedication. Saving builds an INSERT or an UPDATE from
' the controls, decided by UpdateOrder, then resets the shared flags and closes. RequestClick and
' FilledClick decide whether each date column gets the picker's value or NULL; Load and the picker
' event handlers set them. The focus handlers raise the input panel and scroll the focused control
' into view.
Imports System.Data.SqlServerCe


Public Class frmReOrderMedication
    ''' <summary>
    ''' Set when the request picker gains focus, or when Load finds a stored ReOrderDate; cleared on
    ''' every load, save and cancel.
    ''' </summary>
    Dim RequestClick As Boolean
    ''' <summary>
    ''' Set by any value change of the fill picker, or by Load when RefillDate is stored.
    ''' </summary>
    Dim FilledClick As Boolean
    Dim connString As String
    Dim connection As New SqlCeConnection
    Dim command As New SqlCeCommand
    Dim adapter As New SqlCeDataAdapter
    Dim sql As String
    ''' <summary>
    ''' Holds the single reorder row that Load reads for editing; Load clears it before each fill so
    ''' rows from an earlier opening do not pile up.
    ''' </summary>
    Dim dtReorderDetail As New DataTable

    Private Sub mnuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClose.Click
        Dim strRequestDate As String
        Dim strFillDate As String

        ' Builds a quoted eight-digit yyyyMMdd literal with zero-padded month and day, so month 3,
        ' day 5 gives 0305 after the year.
        strRequestDate = "'" & dtpRequest.Value.ToString("yyyy")
        strRequestDate &= dtpRequest.Value.ToString("MM")
        strRequestDate = strRequestDate & dtpRequest.Value.ToString("dd") & "'"

        strFillDate = "'" & dtpFilled.Value.ToString("yyyy")
        strFillDate &= dtpFilled.Value.ToString("MM")
        strFillDate = strFillDate & dtpFilled.Value.ToString("dd") & "'"

        connString = "Persist Security Info=False; " & _
                            "Data Source=" & strStartUp & "\MedicalRecords.sdf"

        connection = New SqlCeConnection(connString)
        ' Open sits outside the Try, so if it fails the Finally does not run and the form stays
        ' open with its flags unchanged.
        connection.Open()
        Try
            If Not UpdateOrder Then
                sql = "INSERT INTO tblReOrderMedication (PatientID, DoctorID, "
                sql &= "SurgeryID, PharmacyID, MedicationID, ReOrderDate, " & _
                       "RefillDate, RefillQty)"
                ' Patient and medication always go through Val with no NULL branch, while doctor,
                ' surgery and pharmacy become NULL when their combo has no selected value.
                sql = sql & "VALUES (" & Val(cmbPatient.SelectedValue) & ", "
                If cmbDoctor.SelectedValue Is Nothing Then
                    sql &= "NULL, "
                Else
                    sql = sql & Val(cmbDoctor.SelectedValue) & ", "
                End If
                If cmbSurgery.SelectedValue Is Nothing Then
                    sql &= "NULL, "
                Else
                    sql = sql & Val(cmbSurgery.SelectedValue) & ", "
                End If
                If cmbPharmacy.SelectedValue Is Nothing Then
                    sql &= "NULL, "
                Else
                    sql = sql & Val(cmbPharmacy.SelectedValue) & ", "
                End If
                sql = sql & Val(cmbMedication.SelectedValue) & ", "
                ' A date is stored only if its picker was touched, or on an update the reorder already
                ' had one. Otherwise NULL is written, on insert and on update alike.
                If RequestClick = False Then
                    sql &= "NULL, "
                Else
                    sql = sql & strRequestDate & ", "
                End If
                If FilledClick = False Then
                    sql &= "NULL, "
                Else
                    sql = sql & strFillDate & ", "
                End If
                ' The @RefillQty placeholder is added only when the text is non-empty, matching
                ' the AddWithValue below; the two checks must change together.
                If txtFillQuantity.Text = "" Then
                    sql &= "NULL)"
                Else
                    sql = sql & "@RefillQty)"
                End If

                command = New SqlCeCommand(sql, connection)
                If txtFillQuantity.Text <> "" Then
                    command.Parameters.AddWithValue("@RefillQty", txtFillQuantity.Text)
                End If
                ' sqlResult receives the affected row count; the insert path shows no message.
                sqlResult = command.ExecuteNonQuery()
            Else
                sql = "UPDATE tblReOrderMedication "
                sql = sql & "SET PatientID = " & Val(cmbPatient.SelectedValue) & ", "
                sql &= "DoctorID = "
                If cmbDoctor.SelectedValue Is Nothing Then
                    sql &= "NULL, "
                Else
                    sql = sql & Val(cmbDoctor.SelectedValue) & ", "
                End If
                sql &= "SurgeryID = "
                If cmbSurgery.SelectedValue Is Nothing Then
                    sql &= "NULL, "
                Else
                    sql = sql & Val(cmbSurgery.SelectedValue) & ", "
                End If
                sql &= "PharmacyID = "
                If cmbPharmacy.SelectedValue Is Nothing Then
                    sql &= "NULL, "
                Else
                    sql = sql & Val(cmbPharmacy.SelectedValue) & ", "
                End If
                sql = sql & "MedicationID = " & Val(cmbMedication.SelectedValue) & ", "
                sql &= "ReOrderDate = "
                ' The update rewrites every column. Load shows the stored dates and quantity, so
                ' only a date that was never set stays NULL.
                If RequestClick = False Then
                    sql &= "NULL, "
                Else
                    sql = sql & strRequestDate & ", "
                End If
                sql &= "RefillDate = "
                If FilledClick = False Then
                    sql &= "NULL, "
                Else
                    sql = sql & strFillDate & ", "
                End If
                sql &= "RefillQty = "
                If txtFillQuantity.Text = "" Then
                    sql &= "NULL "
                Else
                    sql = sql & "@RefillQty "
                End If
                ' Targets the same ReorderID that Load read, so both must see the same
                ' cntPatientMedication.
                sql = sql & "WHERE (tblReOrderMedication.ReorderID = " & cntPatientMedication & ")"
                command = New SqlCeCommand(sql, connection)
                If txtFillQuantity.Text <> "" Then
                    command.Parameters.AddWithValue("@RefillQty", txtFillQuantity.Text)
                End If
                sqlResult = command.ExecuteNonQuery()
                ' Shows the affected count, for example "1 record updated", or 0 if no row had
                ' that ID.
                MessageBox.Show(sqlResult & " record updated")
            End If
        Finally
            ' Closes even when ExecuteNonQuery throws, but the exception then skips the resets and
            ' Close below.
            connection.Close()
        End Try
        ' Clearing PatientKnown stops the next opening from preselecting this patient.
        PatientKnown = False
        RequestClick = False
        FilledClick = False
        Close()
    End Sub

    Private Sub frmReOrderMedication_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The lookup tables are filled before any SelectedValue is set, so the values assigned
        ' below have items to match.
        Me.TblPatientTableAdapter.Fill(Me.DsMedicalRecords.tblPatient)
        Me.TblSurgeryTableAdapter.Fill(Me.DsMedicalRecords.tblSurgery)
        Me.TblPharmacyTableAdapter.Fill(Me.DsMedicalRecords.tblPharmacy)
        Me.TblDoctorTableAdapter.Fill(Me.DsMedicalRecords.tblDoctor)
        Me.TblMedicationTableAdapter.Fill(Me.DsMedicalRecords.tblMedication)

        RequestClick = False
        FilledClick = False
        ' Each opening starts at the first field, so the request date picker, focused on an earlier
        ' opening, does not take the focus back and count as set.
        Me.ActiveControl = cmbDoctor

        ' A new reorder preselects only the patient, from cntPatient, and only when PatientKnown;
        ' every other combo gets -1.
        If Not UpdateOrder Then
            If PatientKnown Then
                cmbPatient.SelectedValue = cntPatient
                cmbDoctor.SelectedValue = -1
                cmbPharmacy.SelectedValue = -1
                cmbMedication.SelectedValue = -1
                cmbSurgery.SelectedValue = -1
            Else
                cmbPatient.SelectedValue = -1
                cmbDoctor.SelectedValue = -1
                cmbPharmacy.SelectedValue = -1
                cmbMedication.SelectedValue = -1
                cmbSurgery.SelectedValue = -1
            End If
        Else
            ' Editing needs PatientKnown as well as UpdateOrder; otherwise only the message is
            ' shown and no row is read.
            If PatientKnown Then
                connString = "Persist Security Info=False; " & _
                            "Data Source=" & strStartUp & "\MedicalRecords.sdf"

                connection = New SqlCeConnection(connString)
                connection.Open()

                sql = "SELECT tblReOrderMedication.MedicationID,"
                sql &= " tblReOrderMedication.PatientID,"
                sql &= " tblReOrderMedication.SurgeryID,"
                sql &= " tblReOrderMedication.PharmacyID,"
                sql &= " tblReOrderMedication.DoctorID,"
                sql &= " tblReOrderMedication.ReorderID,"
                sql &= " tblReOrderMedication.ReOrderDate,"
                sql &= " tblReOrderMedication.RefillDate,"
                sql &= " tblReOrderMedication.RefillQty"
                sql &= " FROM tblReOrderMedication"
                sql = sql & " WHERE (tblReOrderMedication.ReorderID = " & cntPatientMedication & ")"
                command = New SqlCeCommand(sql, connection)
                adapter.SelectCommand = command
                dtReorderDetail.Clear()
                adapter.Fill(dtReorderDetail)
                ' The connection is closed right after the fill, not in a Finally, so an error in
                ' the query leaves it open.
                connection.Close()
        
                ' The item indexes follow the SELECT column order: 0 MedicationID, 1 PatientID, 2
                ' SurgeryID, 3 PharmacyID, 4 DoctorID, 6 ReOrderDate, 7 RefillDate, 8 RefillQty.
                ' Reordering the SELECT means changing these.
                ' Rows(0) throws if no row matched.
                cmbPatient.SelectedValue = dtReorderDetail.Rows(0).Item(1)
                cmbDoctor.SelectedValue = dtReorderDetail.Rows(0).Item(4)
                cmbPharmacy.SelectedValue = dtReorderDetail.Rows(0).Item(3)
                cmbMedication.SelectedValue = dtReorderDetail.Rows(0).Item(0)
                cmbSurgery.SelectedValue = dtReorderDetail.Rows(0).Item(2)
                ' A stored date counts as set, so an untouched picker writes it back.
                If Not IsDBNull(dtReorderDetail.Rows(0).Item(6)) Then
                    dtpRequest.Value = dtReorderDetail.Rows(0).Item(6)
                    RequestClick = True
                End If
                If Not IsDBNull(dtReorderDetail.Rows(0).Item(7)) Then
                    dtpFilled.Value = dtReorderDetail.Rows(0).Item(7)
                    FilledClick = True
                End If
                ' ToString on a NULL quantity gives an empty string, so an empty box is saved back
                ' as NULL.
                txtFillQuantity.Text = dtReorderDetail.Rows(0).Item(8).ToString()
            Else
                MessageBox.Show("There is no logical route to here!!!")
            End If
        End If

        
    End Sub

    Private Sub sipChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles InputPanel1.EnabledChanged
        ' Stores the input panel's height. When the panel is up, Panel1 shrinks by that height, so
        ' a usable screen of 268 with a panel of 80 leaves 188.
        PanelHeight = InputPanel1.Bounds.Height
        If InputPanel1.Enabled Then
            Panel1.Height = UseableScreen - PanelHeight
        Else
            Panel1.Height = UseableScreen
        End If
    End Sub

    Private Sub mnuCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCancel.Click
        ' Resets the same flags as saving, without touching the database.
        PatientKnown = False
        RequestClick = False
        FilledClick = False
        Close()
    End Sub

    Private Sub dtpRequest_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpRequest.GotFocus
        ' Focus alone marks the request date as set, even if the value is left as it was; the fill
        ' date instead waits for a real value change.
        RequestClick = True
        InputPanel1.Enabled = True
        yPos = Me.dtpRequest.Location.Y
        AutoScrollForm()
    End Sub

    Private Sub dtpFilled_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpFilled.GotFocus
        InputPanel1.Enabled = True
        yPos = Me.dtpFilled.Location.Y
        AutoScrollForm()
    End Sub

    Private Sub dtpFilled_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpFilled.ValueChanged
        ' Also fires when Load assigns a stored fill date, which sets the flag there anyway.
        FilledClick = True
    End Sub

    Sub AutoScrollForm()
        ' The AutoScrollPosition getter reports negative offsets, so subtracting it adds the
        ' current scroll to yPos. With the getter at -50 and yPos 30, the new position is (0, 80).
        Panel1.AutoScrollPosition = New Point(0, (yPos - Panel1.AutoScrollPosition.Y))
    End Sub

    Private Sub cmbDoctor_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbDoctor.GotFocus
        ' Every focus handler below follows the same steps: raise the input panel, record the
        ' control's Y, then scroll so it comes to the top.
        InputPanel1.Enabled = True
        yPos = Me.cmbDoctor.Location.Y
        AutoScrollForm()
    End Sub

    Private Sub cmbMedication_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMedication.GotFocus
        InputPanel1.Enabled = True
        yPos = Me.cmbMedication.Location.Y
        AutoScrollForm()
    End Sub

    Private Sub cmbPatient_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPatient.GotFocus
        InputPanel1.Enabled = True
        yPos = Me.cmbPatient.Location.Y
        AutoScrollForm()
    End Sub

    Private Sub cmbPharmacy_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPharmacy.GotFocus
        InputPanel1.Enabled = True
        yPos = Me.cmbPharmacy.Location.Y
        AutoScrollForm()
    End Sub

    Private Sub cmbSurgery_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSurgery.GotFocus
        InputPanel1.Enabled = True
        yPos = Me.cmbSurgery.Location.Y
        AutoScrollForm()
    End Sub

    Private Sub txtFillQuantity_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFillQuantity.GotFocus
        ' The quantity box uses the same routine, so typing into it also shrinks Panel1 through
        ' sipChange.
        InputPanel1.Enabled = True
        yPos = Me.txtFillQuantity.Location.Y
        AutoScrollForm()
    End Sub
End Class
