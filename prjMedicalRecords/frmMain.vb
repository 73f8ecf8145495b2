Imports System.Data.SqlServerCe

Public Class frmMain

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call LoadRecords()
    End Sub

    Public Sub LoadRecords()
        Me.TblPatientTableAdapter.Fill(Me.DsMedicalRecords.tblPatient)
        Me.TblDoctorTableAdapter.Fill(Me.DsMedicalRecords.tblDoctor)
        Me.TblSurgeryTableAdapter.Fill(Me.DsMedicalRecords.tblSurgery)
        Me.TblPharmacyTableAdapter.Fill(Me.DsMedicalRecords.tblPharmacy)
        Me.TblMedicationTableAdapter.Fill(Me.DsMedicalRecords.tblMedication)
    End Sub

    ''' <summary>
    ''' Writes the added and edited rows to MedicalRecords.sdf, then reloads the lists so new rows
    ''' carry the keys the database gave them.
    ''' </summary>
    Public Sub SaveRecords()
        Try
            Me.TblPatientTableAdapter.Update(Me.DsMedicalRecords.tblPatient)
            Me.TblDoctorTableAdapter.Update(Me.DsMedicalRecords.tblDoctor)
            Me.TblSurgeryTableAdapter.Update(Me.DsMedicalRecords.tblSurgery)
            Me.TblPharmacyTableAdapter.Update(Me.DsMedicalRecords.tblPharmacy)
            Me.TblMedicationTableAdapter.Update(Me.DsMedicalRecords.tblMedication)
        Catch ex As SqlCeException
            ShowErrors(ex)
        End Try
        Call LoadRecords()
    End Sub

    Private Sub lstPatient_Format(ByVal sender As Object, ByVal e As ListControlConvertEventArgs) Handles lstPatient.Format
        e.Value = e.ListItem("PatientFirstName") & " " & e.ListItem("PatientSurname")
    End Sub

    ''' <summary>
    ''' Opens the summary of the chosen row; its Edit menu edits the same row.
    ''' </summary>
    Private Sub mnuView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuView.Click, _
            lstPatient.Click, lstDoctor.Click, lstSurgery.Click, lstPharmacy.Click, lstMedication.Click
        Dim lstRecords As ListBox = tabMain.SelectedTab.Controls(0)
        Dim bsource As BindingSource = lstRecords.DataSource
        ' The chosen row is the one the summary shows.
        If lstRecords.SelectedIndex >= 0 Then bsource.Position = lstRecords.SelectedIndex
        If bsource.Current Is Nothing Then Exit Sub
        Select Case tabMain.SelectedIndex
            Case 0
                frmSummaryPatient.Instance(bsource).ShowDialog()
            Case 1
                frmSummaryDoctor.Instance(bsource).ShowDialog()
            Case 2
                frmSummarySurgery.Instance(bsource).ShowDialog()
            Case 3
                frmSummaryPharmacy.Instance(bsource).ShowDialog()
            Case 4
                frmSummaryMedication.Instance(bsource).ShowDialog()
        End Select
        Call SaveRecords()
    End Sub

    Private Sub mnuAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAdd.Click
        ' A list of its own for the Add form: bindings that stay on a closed form would follow the
        ' list on screen.
        Dim bsource As New BindingSource(DsMedicalRecords, CType(tabMain.SelectedTab.Controls(0), ListBox).DataSource.DataMember)
        Dim frmAdd As Form = Nothing
        bsource.Position = bsource.IndexOf(bsource.AddNew())
        Select Case tabMain.SelectedIndex
            Case 0
                frmAdd = New frmAddPatient(bsource)
            Case 1
                frmAdd = New frmAddDoctor(bsource)
            Case 2
                frmAdd = New frmAddSurgery(bsource)
            Case 3
                frmAdd = New frmAddPharmacy(bsource)
            Case 4
                frmAdd = New frmAddMedication(bsource)
        End Select
        If frmAdd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            bsource.EndEdit()
            Call SaveRecords()
        Else
            ' The closed form's bindings would take the listed row Mono makes current again.
            bsource.SuspendBinding()
            bsource.CancelEdit()
        End If
        frmAdd.Dispose()
    End Sub

End Class
