Imports System.Data.SqlServerCe

' The program's public calls that no screen uses.
Public Class PublicCallTests

    <Fact>
    Public Sub QueryGivesThePatientOfTheFirstMedicationOrNothing()
        ' Holds the query's answer before and after a patient medication exists; the nullable type
        ' lets an empty table show as Nothing.
        Dim found As New List(Of Integer?)
        Run(Sub()
                MainWindowWithRecords()
                ' The query adapter is created only after the current directory is set to
                ' strStartUp; the other adapters in this file are built without that step.
                IO.Directory.SetCurrentDirectory(strStartUp)
                Dim query As New dsPatientMedicationTableAdapters.QueriesTableAdapter()
                found.Add(query.qryPatientMedication())
                ' A row for patient 2 makes that patient the answer of the second call.
                Execute("INSERT INTO tblPatientMedication (PatientID, MedicationID, Active) VALUES (2, 1, 1)")
                found.Add(query.qryPatientMedication())
            End Sub)
        Assert.Equal(New Integer?() {Nothing, 2}, found)
    End Sub

    <Fact>
    Public Sub DesignerUtilTellsTheDesktopRuntime()
        ' The core library here carries the desktop key, not the device's.
        Assert.Equal({True, False, True, False}, {dsMedicalRecordsUtil.DesignerUtil.IsDesignTime(), dsMedicalRecordsUtil.DesignerUtil.IsRunTime(),
                     dsPatientMedicationUtil.DesignerUtil.IsDesignTime(), dsPatientMedicationUtil.DesignerUtil.IsRunTime()})
    End Sub

    <Fact>
    Public Sub TableAdaptersInsertFillUpdateAndDelete()
        Dim seen As New List(Of Object)
        Run(Sub()
                MainWindowWithRecords()
                Dim pharmacyMedication As New dsMedicalRecordsTableAdapters.tblPharmacyMedicationTableAdapter()
                ' Insert takes the pharmacy and the medicine. The update changes the medicine from
                ' 2 to 3 on the row found by its ID, and Delete's result, 1 here, is recorded too.
                pharmacyMedication.Insert(1, 2)
                Dim id As Integer = pharmacyMedication.GetData()(0).PharmacyMedicationID
                pharmacyMedication.Update(1, 3, id)
                seen.Add(pharmacyMedication.GetData()(0).MedicationID)
                seen.Add(pharmacyMedication.Delete(id))

                Dim patientMedication As New dsMedicalRecordsTableAdapters.tblPatientMedicationTableAdapter()
                patientMedication.Insert(1, 2, True, 28, 2, #4/1/2027#)
                ' The keys come last in this Update, patient 1 and medicine 2. The row is matched
                ' on them, and its active flag, daily quantity and start date change to false, 3
                ' and the later date.
                patientMedication.Update(False, 28, 3, #4/2/2027#, 1, 2)
                Dim medications As New dsMedicalRecords.tblPatientMedicationDataTable()
                patientMedication.Fill(medications)
                seen.AddRange({medications(0).Active, medications(0).DailyQuantity, medications(0).StartDate})
                seen.Add(patientMedication.Delete(1, 2))

                Dim reOrder As New dsMedicalRecordsTableAdapters.tblReOrderMedicationTableAdapter()
                ' Nothing leaves some of the columns null on insert; the update fills them, and
                ' the refill date and quantity read back as the later date and 56.
                reOrder.Insert(1, Nothing, 1, Nothing, #5/1/2027#, Nothing, 28, 2)
                id = reOrder.GetData()(0).ReorderID
                reOrder.Update(1, 2, 1, 1, #5/1/2027#, #5/3/2027#, 56, 2, id)
                Dim reOrders As New dsMedicalRecords.tblReOrderMedicationDataTable()
                reOrder.Fill(reOrders)
                seen.AddRange({reOrders(0).SurgeryID, reOrders(0).RefillDate, reOrders(0).RefillQty})
                seen.Add(reOrder.Delete(id))

                Dim doctorSurgery As New dsMedicalRecordsTableAdapters.tblDoctorSurgeryTableAdapter()
                doctorSurgery.Insert(1, 1)
                id = doctorSurgery.GetData()(0).DoctorSurgeryID
                ' The doctor changes from 1 to 2 on the row found by its new ID.
                doctorSurgery.Update(2, 2, id)
                Dim doctorSurgeries As New dsMedicalRecords.tblDoctorSurgeryDataTable()
                doctorSurgery.Fill(doctorSurgeries)
                seen.Add(doctorSurgeries(0).DoctorID)
                seen.Add(doctorSurgery.Delete(id))
            End Sub)
        ' One value per read and one Delete result per adapter, in the order they were added to
        ' seen.
        Assert.Equal({3, 1, False, 3, #4/2/2027#, 1, 2, #5/3/2027#, 56, 1, 2, 1}, seen)
        ' Every Delete above removed its row, so each table is left empty.
        For Each table As String In {"tblPharmacyMedication", "tblPatientMedication", "tblReOrderMedication", "tblDoctorSurgery"}
            Assert.Equal(0, Query("SELECT * FROM " & table).Rows.Count)
        Next
    End Sub

    <Fact>
    Public Sub ShowErrorsShowsTheEnginesError()
        Dim messages As New List(Of String)
        Run(Sub()
                MainWindow()
                Try
                    ' Selecting from a table that does not exist makes the engine throw, and
                    ' ShowErrors turns that exception into a single message box.
                    Execute("SELECT * FROM tblMissing")
                Catch ex As SqlCeException
                    ' Registered before ShowErrors so that the box it raises is captured.
                    WhenMessage(messages)
                    ShowErrors(ex)
                End Try
            End Sub)
        Dim box As String = Assert.Single(messages)
        ' The box lists the exception's fields on labelled lines, including the parameter that
        ' names the table.
        Assert.Contains(" Message   : no such table: tblMissing", box)
        Assert.Contains(" Err. Par. : tblMissing", box)
        Assert.Contains(" Error Code: 80004005", box)
    End Sub

End Class
