' Adds a medication record for a patient to the local SQL Server CE database. On load, the form
' fills the patient and medicine lists, clears both selections, and preselects the patient
' cntPatient when AddMedication is set. mnuClose builds an INSERT from the controls, runs it,
' clears AddMedication and closes the form. Each GotFocus handler turns on the input panel, stores
' the control's Y in yPos and calls AutoScrollForm; sipChange resizes Panel1 around the input
' panel.
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Data.SqlServerCe

Public Class frmAddPatientMedication


    Private Sub mnuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClose.Click
        Dim strConnection As String
        Dim strSQL As String
        Dim dbConn As New SqlCeConnection
        Dim sqlComm As New SqlCeCommand
        Dim sqlAdapterPatientReading As New SqlCeDataAdapter()
        Dim strStartDate As String

        ' The start date becomes a quoted four-digit year, two-digit month and two-digit day, so
        ' it enters the SQL as a string literal.
        strStartDate = "'" & Me.dtpStartDate.value.ToString("yyyy")
        strStartDate = strStartDate & Me.dtpStartDate.value.ToString("MM")
        strStartDate = strStartDate & Me.dtpStartDate.value.ToString("dd") & "'"
        ' The lists find a patient's medication through its patient and medicine, so both must be
        ' chosen.
        If cmbPatient.SelectedValue Is Nothing OrElse cmbMedication.SelectedValue Is Nothing Then
            MessageBox.Show("Choose a patient and a medicine")
            Exit Sub
        End If
        strConnection = "Persist Security Info=False; Data Source=" & strStartUp & "\MedicalRecords.sdf"
        'open the connection
        dbConn = New SqlCeConnection(strConnection)
        ' The connection is opened before Try, so Finally closes it even if the insert throws.
        dbConn.Open()
        Try
            'insert the new patient medication
            strSQL = "INSERT INTO tblPatientMedication (PatientID, MedicationID, StartDate, InitialStock, DailyQuantity, Active)"
            ' Val turns selections and text into numbers: "12abc" gives 12, and text that isn't
            ' numeric gives 0, so a bad entry is stored as 0 rather than rejected.
            strSQL = strSQL & " VALUES (" & Val(cmbPatient.SelectedValue) & "," & Val(cmbMedication.SelectedValue) & ","
            ' CheckState goes in as its number: 0 for unchecked, 1 for checked, 2 for
            ' indeterminate.
            strSQL = strSQL & strStartDate & "," & Val(Me.txtInitialValue.Text) & "," & Val(Me.txtDailyQuantity.Text) & "," & Me.chkActive.CheckState & ")"
            sqlComm = New SqlCeCommand(strSQL, dbConn)
            sqlResult = sqlComm.ExecuteNonQuery()
            ' ExecuteNonQuery returns the number of rows affected, and a single-row insert should
            ' report 1.
            If sqlResult <> 1 Then
                MessageBox.Show("Update failed")
            End If
        Finally
            dbConn.Close()
        End Try
        ' The flag is cleared so a later load does not preselect a patient; the form closes even
        ' after a failed insert.
        AddMedication = False
        Me.Close()

    End Sub

    Private Sub mnuCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCancel.Click

        ' Cancel clears the same flag without writing anything.
        AddMedication = False
        Me.Close()

    End Sub

    Private Sub frmAddPatientMedication_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblMedicationTableAdapter.Fill(Me.DsMedicalRecords.tblMedication)
        Me.TblPatientTableAdapter.Fill(Me.DsMedicalRecords.tblPatient)

        sipChange(sender, e)

        ' Setting -1 leaves no item chosen, so the check in mnuClose makes the user pick.
        cmbPatient.SelectedIndex = -1
        cmbMedication.SelectedIndex = -1

        If AddMedication = True Then
            Me.cmbPatient.SelectedValue = cntPatient

        End If
    End Sub

    Private Sub sipChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles InputPanel1.EnabledChanged

        ' With the panel shown, Panel1 loses its height: a UseableScreen of 268 and a panel of 80
        ' leave 188.
        PanelHeight = Me.InputPanel1.Bounds.Height

        If Me.InputPanel1.Enabled = True Then
            Me.Panel1.Height = UseableScreen - PanelHeight
        Else
            Me.Panel1.Height = UseableScreen

        End If
    End Sub


    Private Sub cmbMedication_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMedication.GotFocus

        Me.InputPanel1.Enabled = True
        yPos = Me.cmbMedication.Location.Y
        AutoScrollForm()

    End Sub
    Public Sub AutoScrollForm()
        ' AutoScrollPosition reads back as negative offsets, so subtracting its Y adds the current
        ' scroll: yPos 110 with the panel scrolled 40 down (Y = -40) requests 150.
        Me.Panel1.AutoScrollPosition = New System.Drawing.Point(0, yPos - Me.Panel1.AutoScrollPosition.Y)
    End Sub

    Private Sub cmbPatient_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPatient.GotFocus
        Me.InputPanel1.Enabled = True
        yPos = Me.cmbPatient.Location.Y
        AutoScrollForm()

    End Sub
    Private Sub txtDailyQuantity_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDailyQuantity.GotFocus

        Me.InputPanel1.Enabled = True
        yPos = Me.txtDailyQuantity.Location.Y
        AutoScrollForm()
    End Sub

    Private Sub txtInitialValue_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInitialValue.GotFocus
        Me.InputPanel1.Enabled = True
        yPos = Me.txtInitialValue.Location.Y
        AutoScrollForm()

    End Sub

    Private Sub chkActive_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkActive.GotFocus
        Me.InputPanel1.Enabled = True
        yPos = Me.chkActive.Location.Y
        AutoScrollForm()
    End Sub

    Private Sub dtpStartDate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpStartDate.GotFocus
        Me.InputPanel1.Enabled = True
        yPos = Me.dtpStartDate.Location.Y
        AutoScrollForm()
    End Sub

End Class
