' Lists the current patient's medications in a grid, reading from MedicationRecords.sdf under
' strStartUp and filtering by cntPatient. On load, the form clears its table, shows the patient
' name, fills and styles the grid, then sizes the grid for the input panel. Tapping a row stores
' that row's ID in cntPatientMedication and opens the edit dialog. The Add menu sets AddMedication
' and opens the add dialog. Both close this form once their dialog returns.
Imports System.Data.SqlServerCe

Public Class frmPatientMedicationSummary

    ''' <summary>
    ''' Both the load and the click handler use this table; the click handler checks tapped rows
    ''' against its row count.
    ''' </summary>
    Private dtPatientMedicationSummary As New DataTable

    Private Sub mnuClose_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles mnuClose.Click
        Me.Close()
    End Sub

    Private Sub frmPatientMedicationSummary_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fill appends rows to the table, so clearing it first stops a repeat load from listing
        ' each medication twice.
        dtPatientMedicationSummary.Clear()
        lblPatient.Text = strPatient
        LoadPatientMedication()
        ' Called directly so the grid height matches the panel state when the form opens,
        ' replacing the half-screen height set during loading.
        sipChange(sender, e)
    End Sub

    Public Sub LoadPatientMedication()
        dgPatientMedicationSummary.RowHeadersVisible = False

        Dim strSQL As String
        Dim cntSQL As New SqlCeConnection
        Dim cmdSQL As New SqlCeCommand
        Dim adpSQL As New SqlCeDataAdapter

        Dim strConnection As String = _
        "Persist Security Info=False; Data Source=" & strStartUp & "\MedicalRecords.sdf"
        cntSQL = New SqlCeConnection(strConnection)
        cntSQL.Open()
        Try
            Dim ts As New DataGridTableStyle
            Dim col As New DataGridTextBoxColumn

            strSQL = "SELECT tblPatientMedication.PatientMedicationID, tblMedication.MedicationTitle, tblMedication.MedicationStrength, tblPatientMedication.Active, tblPatientMedication.DailyQuantity, tblPatientMedication.StartDate "
            strSQL = strSQL & "FROM tblPatientMedication INNER JOIN "
            strSQL = strSQL & "tblMedication ON tblPatientMedication.MedicationID = tblMedication.MedicationID "
            strSQL = strSQL & "WHERE tblPatientMedication.PatientID = @PatientID"
            cmdSQL = New SqlCeCommand(strSQL, cntSQL)
            ' The patient ID goes in as a parameter, so only that patient's medications are
            ' returned.
            cmdSQL.Parameters.AddWithValue("@PatientID", cntPatient)
            adpSQL.SelectCommand = cmdSQL
            adpSQL.Fill(dtPatientMedicationSummary)

            dgPatientMedicationSummary.Width = ScreenWidth
            dgPatientMedicationSummary.Height = UseableScreen / 2
            dgPatientMedicationSummary.Top = 30
            dgPatientMedicationSummary.Left = 0

            ts.MappingName = ""
            ' Only the first style is attached to the grid; the click handler reads its column
            ' styles through TableStyles(0).
            If dgPatientMedicationSummary.TableStyles.Count = 0 Then dgPatientMedicationSummary.TableStyles.Add(ts)
            col = New DataGridTextBoxColumn()
            col.MappingName = "PatientMedicationID"
            col.HeaderText = "ID"
            ' The narrow width keeps the ID almost hidden, but it stays column 0, which the click
            ' handler reads.
            col.Width = 10
            ts.GridColumnStyles.Add(col)

            col = New DataGridTextBoxColumn()
            col.MappingName = "MedicationTitle"
            col.HeaderText = "Medication"
            ' Widths are fractions of the grid width: a 240-wide grid gives 144 for this column
            ' and 72 for each later one, so the columns together are wider than the grid.
            col.Width = dgPatientMedicationSummary.Width * 0.6
            ts.GridColumnStyles.Add(col)

            col = New DataGridTextBoxColumn()
            col.MappingName = "MedicationStrength"
            col.HeaderText = "Strength"
            col.Width = dgPatientMedicationSummary.Width * 0.3
            ts.GridColumnStyles.Add(col)


            col = New DataGridTextBoxColumn()
            col.MappingName = "Active"
            col.HeaderText = "Active"
            col.Width = dgPatientMedicationSummary.Width * 0.3
            ts.GridColumnStyles.Add(col)


            col = New DataGridTextBoxColumn()
            col.MappingName = "DailyQuantity"
            col.HeaderText = "Quantity"
            col.Width = dgPatientMedicationSummary.Width * 0.3
            ts.GridColumnStyles.Add(col)


            col = New DataGridTextBoxColumn()
            col.MappingName = "StartDate"
            col.HeaderText = "Start"
            ' Start dates show as a two-digit day, short month name and two-digit year.
            col.Format = "dd MMM yy"
            col.Width = dgPatientMedicationSummary.Width * 0.3
            ts.GridColumnStyles.Add(col)

            dgPatientMedicationSummary.DataSource = dtPatientMedicationSummary
        Finally
            ' Running in Finally releases the adapter and command even when the query or the
            ' styling throws.
            adpSQL.Dispose()
            cmdSQL.Dispose()

            cntSQL.Close()
        End Try

    End Sub

    Private Sub sipChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles InputPanel1.EnabledChanged
        PanelHeight = InputPanel1.Bounds.Height
        If InputPanel1.Enabled Then
            ' The 31 leaves room for the area above the grid, which sits at Top 30; for example,
            ' 268 usable with an 80-high panel gives 157.
            dgPatientMedicationSummary.Height = UseableScreen - PanelHeight - 31
        Else
            dgPatientMedicationSummary.Height = UseableScreen - 31
        End If
    End Sub

    Private Sub mnuAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAdd.Click
        AddMedication = True
        ' ShowDialog blocks until the add form closes, and only then does this form close.
        frmAddPatientMedication.ShowDialog()
        Me.Close()
    End Sub


    Private Sub dgPatientMedicationSummary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgPatientMedicationSummary.Click
        Dim currentRow As Integer
        Dim currentColumn As Integer
        currentRow = dgPatientMedicationSummary.CurrentCell.RowNumber
        currentColumn = dgPatientMedicationSummary.CurrentCell.ColumnNumber
        ' A tap starts a cell edit; drop it so its box does not stay over the next list.
        dgPatientMedicationSummary.EndEdit(dgPatientMedicationSummary.TableStyles(0).GridColumnStyles(currentColumn), currentRow, True)
        ' An empty list, or its new-row line, has no medication to open.
        If currentRow >= dtPatientMedicationSummary.Rows.Count Then Exit Sub
        ' Column 0 holds PatientMedicationID, so this stores the tapped medication's ID before the
        ' edit dialog opens.
        cntPatientMedication = dgPatientMedicationSummary.Item(currentRow, 0)

        frmEditPatientMedication.ShowDialog()
        Me.Close()
    End Sub

End Class
