Imports System.Data.SqlServerCe
Public Class frmReOrderSummary

    Private Sub mnuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClose.Click
        Me.Close()
    End Sub

    Private Sub frmReOrderSummary_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PatientKnown = True
        lblPatient.Text = strPatient
        LoadReOrderSummary()
        sipChange(sender, e)
    End Sub
    Sub LoadReOrderSummary()
        ' Fill adds rows to the table, so it is cleared first or earlier rows would show twice.
        dtReOrderSummary.Clear()
        ' Without row headers the full width goes to the columns.
        dgReOrderSummary.RowHeadersVisible = False

        Dim myConnection As New SqlCeConnection()
        Dim myCommand As New SqlCeCommand()
        Dim da As New SqlCeDataAdapter()
        Dim sConnectionstring As String
        sConnectionstring = "Persist Security Info=False; Data Source=" & strStartUp & "\MedicalRecords.sdf"

        myConnection = New SqlCeConnection(sConnectionstring)
        ' Opened before Fill, which then leaves it open; it is closed at the end of this method.
        myConnection.Open()
        Try
            Dim ts As New DataGridTableStyle
            Dim cs As New DataGridTextBoxColumn
            'Set Declarations
            Dim sqlQuery As String = Nothing
            sqlQuery = "SELECT tblReOrderMedication.RefillDate, tblReOrderMedication.ReOrderDate, tblReOrderMedication.RefillQty, tblMedication.MedicationStrength, "
            sqlQuery = sqlQuery & "tblReOrderMedication.ReorderID, tblDoctor.DoctorName, tblPatient.PatientFirstName, tblSurgery.SurgeryName, tblPharmacy.PharmacyName, tblMedication.MedicationTitle "
            ' Left joins keep a reorder listed even when its medication, doctor, surgery or pharmacy
            ' row is missing; those cells show blank.
            sqlQuery = sqlQuery & "FROM tblReOrderMedication LEFT OUTER JOIN "
            sqlQuery = sqlQuery & "tblMedication ON tblReOrderMedication.MedicationID = tblMedication.MedicationID LEFT OUTER JOIN "
            sqlQuery = sqlQuery & "tblPatient ON tblReOrderMedication.PatientID = tblPatient.PatientID LEFT OUTER JOIN "
            sqlQuery = sqlQuery & "tblSurgery ON tblReOrderMedication.SurgeryID = tblSurgery.SurgeryID LEFT OUTER JOIN "
            sqlQuery = sqlQuery & "tblPharmacy ON tblReOrderMedication.PharmacyID = tblPharmacy.PharmacyID LEFT OUTER JOIN "
            sqlQuery = sqlQuery & "tblDoctor ON tblReOrderMedication.DoctorID = tblDoctor.DoctorID "
            sqlQuery = sqlQuery & "WHERE (tblReOrderMedication.PatientID = @PatientID)"
            myCommand = New SqlCeCommand(sqlQuery, myConnection)
            ' The patient ID goes in as a parameter rather than into the SQL text.
            myCommand.Parameters.AddWithValue("@PatientID", cntPatient)

            da.SelectCommand = myCommand
            da.Fill(dtReOrderSummary)
            dgReOrderSummary.Width = ScreenWidth
            ' Starts 30 pixels down to clear the 24-pixel patient label.
            dgReOrderSummary.Height = UseableScreen - 30
            dgReOrderSummary.Top = 30
            dgReOrderSummary.Left = 0
            ts.MappingName = ""
            If dgReOrderSummary.TableStyles.Count = 0 Then dgReOrderSummary.TableStyles.Add(ts)

            'create text column style and assign its column name (from database field)
            cs = New DataGridTextBoxColumn
            ' Kept as the first column at width 0 so the ID stays hidden but still readable; the click
            ' handler reads it from column 0.
            cs.MappingName = "ReorderID"
            cs.Width = 0
            ts.GridColumnStyles.Add(cs)
            'create text column style and assign its column name (from database field)
            cs = New DataGridTextBoxColumn
            cs.MappingName = "MedicationTitle"
            cs.HeaderText = "Medication"
            ' Widths total 2.2 times the grid width, so the grid scrolls sideways; at 240 pixels a 0.3
            ' column is 72 pixels.
            cs.Width = dgReOrderSummary.Width * 0.3
            ts.GridColumnStyles.Add(cs)

            'create text column style and assign its column name (from database field)
            cs = New DataGridTextBoxColumn
            cs.MappingName = "MedicationStrength"
            cs.HeaderText = "Strength"
            cs.Width = dgReOrderSummary.Width * 0.3
            ts.GridColumnStyles.Add(cs)

            'create text column style and assign its column name (from database field)
            cs = New DataGridTextBoxColumn
            cs.MappingName = "ReOrderDate"
            cs.HeaderText = "Reorder Date"
            cs.Format = "dd MMM yy"
            cs.Width = dgReOrderSummary.Width * 0.4
            ts.GridColumnStyles.Add(cs)

            'create text column style and assign its column name (from database field)
            cs = New DataGridTextBoxColumn
            cs.MappingName = "SurgeryName"
            cs.HeaderText = "Surgery"
            cs.Width = dgReOrderSummary.Width * 0.3
            ts.GridColumnStyles.Add(cs)

            'create text column style and assign its column name (from database field)
            cs = New DataGridTextBoxColumn
            cs.MappingName = "DoctorName"
            cs.HeaderText = "Doctor"
            cs.Width = dgReOrderSummary.Width * 0.3
            ts.GridColumnStyles.Add(cs)

            'create text column style and assign its column name (from database field)
            cs = New DataGridTextBoxColumn
            cs.MappingName = "PharmacyName"
            cs.HeaderText = "Pharmacy"
            cs.Width = dgReOrderSummary.Width * 0.3
            ts.GridColumnStyles.Add(cs)

            'create text column style and assign its column name (from database field)
            cs = New DataGridTextBoxColumn
            cs.MappingName = "RefillDate"
            cs.HeaderText = "Refill Date"
            cs.Format = "dd MMM yy"
            cs.Width = dgReOrderSummary.Width * 0.3
            ts.GridColumnStyles.Add(cs)

            'create text column style and assign its column name (from database field)
            cs = New DataGridTextBoxColumn
            cs.MappingName = "RefillQty"
            cs.HeaderText = "Refill Qty"
            cs.Width = dgReOrderSummary.Width * 0.3
            ts.GridColumnStyles.Add(cs)

            dgReOrderSummary.DataSource = dtReOrderSummary
        Finally
            da.Dispose()
            myCommand.Dispose()
            myConnection.Close()
        End Try
    End Sub
    Private Sub sipChange(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim r As Rectangle = InputPanel1.Bounds  'get the screen area consumed by the inputpanel 
        PanelHeight = r.Height
        If InputPanel1.Enabled Then
            ' Shrinks the panel by the keyboard's height, e.g. 268 - 80 = 188 pixels.
            Panel1.Height = UseableScreen - PanelHeight
        Else
            Panel1.Height = UseableScreen
        End If
    End Sub

    Private Sub mnuCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCancel.Click
        Me.Close()
    End Sub

    Private Sub dgReOrderSummary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgReOrderSummary.Click
        Dim rowSelected As Integer = dgReOrderSummary.CurrentCell.RowNumber
        Dim colSelected As Integer = dgReOrderSummary.CurrentCell.ColumnNumber
        ' A tap starts a cell edit; drop it so its box does not stay over the next list.
        dgReOrderSummary.EndEdit(dgReOrderSummary.TableStyles(0).GridColumnStyles(colSelected), rowSelected, True)
        ' An empty list, or its new-row line, has no re-order to open.
        If rowSelected >= dtReOrderSummary.Rows.Count Then Exit Sub
        ' Column 0 is the hidden ReorderID, so reordering the column styles would pass a different
        ' value here.
        cntPatientMedication = CInt(dgReOrderSummary.Item(rowSelected, 0))
        UpdateOrder = True

        ' Blocks until the editor closes; the ID and flag are set first so they are in place when
        ' it opens.
        frmReOrderMedication.ShowDialog()
        UpdateOrder = False

        LoadReOrderSummary()

        Me.Close()
    End Sub

End Class
