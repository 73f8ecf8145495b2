Imports System.Data.SqlServerCe
Imports System.Threading

' Runs the program's forms on one thread with a message loop, answers the dialogs they open, and
' reads and writes MedicalRecords.sdf for the tests.
Public Module Ui

    Private host As Form
    Private main As frmMain
    Private failure As Exception

    ' Runs the action on the forms' thread; what fails there fails the test.
    Public Sub Run(ByVal action As Action)
        If host Is Nothing Then
            Dim ready As New ManualResetEvent(False)
            Dim thread As New Thread(Sub()
                                         AddHandler Application.ThreadException, Sub(s, e) failure = e.Exception
                                         host = New Form()
                                         Dim handle As IntPtr = host.Handle
                                         ready.Set()
                                         Application.Run()
                                     End Sub)
            thread.SetApartmentState(ApartmentState.STA)
            thread.IsBackground = True
            thread.Start()
            ready.WaitOne()
        End If
        failure = Nothing
        host.Invoke(New MethodInvoker(Sub()
                                          Try
                                              action()
                                          Catch ex As Exception
                                              failure = ex
                                          End Try
                                      End Sub))
        If failure IsNot Nothing Then Throw New Exception(failure.ToString(), failure)
    End Sub

    ' Answers the next form of type T to show, inside its modal loop.
    Public Sub WhenShown(Of T As Form)(ByVal answer As Action(Of T))
        Dim timer As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim frm As T = Application.OpenForms.OfType(Of T)().LastOrDefault(Function(f) f.Visible)
                                   If frm Is Nothing Then Exit Sub
                                   timer.Dispose()
                                   Try
                                       answer(frm)
                                   Catch ex As Exception
                                       failure = ex
                                       frm.Close()
                                   End Try
                               End Sub
        timer.Start()
    End Sub

    ' Clicks a menu item of the form by its text, as ("Patient", "Edit Details").
    Public Sub Choose(ByVal frm As Form, ByVal ParamArray path() As String)
        Dim item As Menu = frm.Menu
        For Each text As String In path
            item = item.MenuItems.Cast(Of MenuItem)().First(Function(m) m.Text = text)
        Next
        CType(item, MenuItem).PerformClick()
    End Sub

    ' A tap on a control whose Click the program handles, as on a grid.
    Public Sub Tap(ByVal target As Control)
        Raise(target, "OnClick", EventArgs.Empty)
    End Sub

    ' Calls the control's protected On... method, as its window would on input.
    Private Sub Raise(ByVal target As Control, ByVal handler As String, ByVal args As EventArgs)
        GetType(Control).GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {args})
    End Sub

    ' A stylus tap on a grid's cell, scrolled into view first: the press starts the cell's edit,
    ' then Click.
    Public Sub TapCell(ByVal grid As DataGrid, ByVal row As Integer, ByVal column As Integer)
        grid.CurrentCell = New DataGridCell(row, column)
        Dim cell As Drawing.Rectangle = grid.GetCellBounds(row, column)
        Dim press As New MouseEventArgs(MouseButtons.Left, 1, cell.X + 2, cell.Y + 2, 0)
        Raise(grid, "OnMouseDown", press)
        Raise(grid, "OnMouseUp", press)
        Tap(grid)
    End Sub

    ' The text of the cell edit boxes showing over the grid, "" where none shows.
    Public Function EditBoxText(ByVal grid As DataGrid) As String
        Return String.Join("|", grid.Controls.OfType(Of TextBox)().Where(Function(box) box.Visible).Select(Function(box) box.Text))
    End Function

    ' The main window over two patients, two doctors, two surgeries, a pharmacy and three
    ' medications.
    Public Function MainWindowWithRecords() As frmMain
        Dim main As frmMain = MainWindow()
        Execute("INSERT INTO tblPatient (PatientFirstName, PatientSurname, PatientDoB) VALUES ('Ann', 'Lee', '19800101')")
        Execute("INSERT INTO tblPatient (PatientFirstName, PatientSurname, PatientDoB) VALUES ('Bob', 'Ray', '19900202')")
        Execute("INSERT INTO tblDoctor (DoctorName) VALUES ('Dr Who')")
        Execute("INSERT INTO tblDoctor (DoctorName) VALUES ('Dr No')")
        Execute("INSERT INTO tblSurgery (SurgeryName) VALUES ('Elm Street')")
        Execute("INSERT INTO tblSurgery (SurgeryName) VALUES ('Oak Lane')")
        Execute("INSERT INTO tblPharmacy (PharmacyName) VALUES ('Boots')")
        Execute("INSERT INTO tblMedication (MedicationTitle, MedicationStrength) VALUES ('Aspirin', '75mg')")
        Execute("INSERT INTO tblMedication (MedicationTitle, MedicationStrength) VALUES ('Statin', '10mg')")
        Execute("INSERT INTO tblMedication (MedicationTitle, MedicationStrength) VALUES ('Insulin', '5ml')")
        main.LoadRecords()
        main.tabMain.SelectedIndex = 0
        Return main
    End Function

    ' Opens the summary of the patient in the given row of the main window's list.
    Public Sub OpenPatient(ByVal main As frmMain, ByVal row As Integer, ByVal answer As Action(Of frmSummaryPatient))
        main.lstPatient.SelectedIndex = row
        WhenShown(Of frmSummaryPatient)(Sub(frm)
                                            answer(frm)
                                            Choose(frm, "Close")
                                        End Sub)
        Choose(main, "View")
    End Sub

    ' Opens the patient's add form of type T from the summary's Patient menu, presses Close with
    ' nothing chosen, and cancels once the message is answered. What the given combos show goes
    ' to messages before the message does.
    Public Sub CloseWithNothingChosen(Of T As Form)(ByVal main As frmMain, ByVal row As Integer, ByVal menu As String, ByVal messages As List(Of String), _
            ByVal combos As Func(Of T, ComboBox()))
        OpenPatient(main, row, Sub(summary)
                                   WhenShown(Of T)(Sub(frm)
                                                       messages.AddRange(combos(frm).Select(Function(combo) combo.Text))
                                                       WhenMessage(messages)
                                                       Choose(frm, "Close")
                                                       Choose(frm, "Cancel")
                                                   End Sub)
                                   Choose(summary, "Patient", menu)
                               End Sub)
    End Sub

    ' Answers the next message box: its text goes to the list, and the box is closed.
    Public Sub WhenMessage(ByVal messages As List(Of String))
        WhenShown(Of Form)(Sub(frm)
                               If frm.GetType().Name <> "MessageBoxForm" Then
                                   WhenMessage(messages)
                                   Exit Sub
                               End If
                               messages.Add(frm.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(frm))
                               frm.Close()
                           End Sub)
    End Sub

    ' The main window over a new, empty MedicalRecords.sdf, as the start makes it. One window
    ' serves every test, as the summary forms keep the first list they are given.
    Public Function MainWindow() As frmMain
        IO.File.Delete(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MedicalRecords.sdf"))
        StartUp()
        If main Is Nothing Then
            main = New frmMain()
            main.Show()
        End If
        main.LoadRecords()
        Return main
    End Function

    Public Function Query(ByVal sql As String) As DataTable
        Dim table As New DataTable
        Dim adapter As New SqlCeDataAdapter()
        adapter.SelectCommand = New SqlCeCommand(sql, New SqlCeConnection("Data Source=" & strStartUp & "\MedicalRecords.sdf"))
        adapter.Fill(table)
        Return table
    End Function

    Public Sub Execute(ByVal sql As String)
        Dim cn As New SqlCeConnection("Data Source=" & strStartUp & "\MedicalRecords.sdf")
        cn.Open()
        Try
            Dim command As New SqlCeCommand(sql, cn)
            command.ExecuteNonQuery()
        Finally
            cn.Close()
        End Try
    End Sub

End Module
