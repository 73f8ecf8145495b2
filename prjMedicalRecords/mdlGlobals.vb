' Holds program-wide state that the forms share as public module fields: flags, screen layout
' sizes, data grid and icon objects, record counts and summary tables. Main shows a splash, runs
' StartUp and then hands control to the main form's message loop. StartUp has to run before any
' database work, because it sets the program folder where the database file is found and fills in
' the layout sizes. When the database file is missing, StartUp creates it and builds it from a
' schema script, and any SQL Server CE errors go to ShowErrors.
Imports System.Data.SqlServerCe

Module mdlGlobals

    Public strStartUp As String
    Public sqlResult As Integer
    Public AddAppointment As Boolean
    Public AddMedication As Boolean
    Public UpdateOrder As Boolean
    Public PatientKnown As Boolean

    Public yPos As Integer
    Public UseableScreen As Integer
    Public WorkingArea As Integer
    Public ScreenWidth As Integer
    Public TabHeight As Integer

    Public dgDataGrid As DataGrid
    Public dgTableStyle As DataGridTableStyle
    Public dgTable As String

    Public pbxIcon As PictureBox
    Public icnSpacing As Integer
    Public icnSize As Integer

    Public PanelHeight As Integer
    Public DataGridHeight As Integer

    Public cntPatient As Integer
    Public cntPharmacy As Integer
    Public cntMedication As Integer
    Public cntDoctor As Integer
    Public cntSurgery As Integer
    Public cntAppointment As Integer
    Public cntPatientMedication As Integer

    Public dtPatientDoctorSummary As New DataTable
    Public dtReOrderSummary As New DataTable

    Public colDataGrid As New Collection
    Public colDataGridStyle As New Collection
    Public colTables As New Collection
    Public colIcons As New Collection

    Public strPatient, strPharmacy, strMedication, strSurgery, strDoctor As String

    ' The start: the splash, then the main window.
    Public Sub Main()
        Dim splash As New frmSplash
        splash.Show()
        ' Lets the splash paint before the blocking StartUp call runs on the same thread.
        Application.DoEvents()
        Call StartUp()
        ' Leaves the splash up for a second, as the start takes no time here.
        Threading.Thread.Sleep(1000)
        splash.Close()
        Application.Run(New frmMain)
    End Sub

    ' Sets the device screen the forms were drawn for and the program's folder, and creates
    ' MedicalRecords.sdf there from the shipped schema when the file is missing.
    Public Sub StartUp()
        strStartUp = IO.Path.GetDirectoryName(New Uri(Reflection.Assembly.GetExecutingAssembly.GetName.CodeBase).LocalPath)
        ScreenWidth = 240
        UseableScreen = 268
        ' With a width of 240 this gives an icon size of 48.
        icnSize = ScreenWidth / 5
        ' An existing file is left as it is, so the schema script runs only when no database file
        ' is present.
        If IO.File.Exists(IO.Path.Combine(strStartUp, "MedicalRecords.sdf")) Then Exit Sub

        Dim strConnection As String = "Persist Security Info=False; Data Source=" & strStartUp & "\MedicalRecords.sdf"
        Dim cn As New SqlCeConnection(strConnection)
        Try
            Dim engine As New SqlCeEngine(strConnection)
            engine.CreateDatabase()
            cn.Open()
            ' Each command runs one statement, so the script is split at every semicolon and the
            ' pieces run in order against the new database.
            For Each strSQL As String In IO.File.ReadAllText(IO.Path.Combine(strStartUp, "MedicalRecords.sql")).Split(";"c)
                Dim command As New SqlCeCommand(strSQL, cn)
                command.ExecuteNonQuery()
            Next
        Catch ex As SqlCeException
            ShowErrors(ex)
        Finally
            cn.Close()
        End Try
    End Sub

    ' Display errors returned from SQL Server CE.
    Function ShowErrors(ByVal e As SqlCeException) As Object
        Dim err As SqlCeError
        Dim errorlist As SqlCeErrorCollection = e.Errors
        Dim builder As New Text.StringBuilder

        ' The Message property of the SqlCeException contains a generic 
        ' message along with the first SqlCeError object's message.

        Dim ie As Exception = e.InnerException
        ' Any inner exception gets its own message box before the per-error boxes.
        If Not ie Is Nothing Then
            MessageBox.Show("Inner Exception: " & ie.ToString)
        End If

        Dim iserr As Integer
        Dim errPar As String

        For Each err In errorlist
            builder.Append(ControlChars.Cr & " Error Code: " & err.HResult.ToString("X"))
            builder.Append(ControlChars.Cr & " Message   : " & err.Message)
            builder.Append(ControlChars.Cr & " Minor Err.: " & err.NativeError)
            builder.Append(ControlChars.Cr & " Source    : " & err.Source)

            For Each iserr In err.NumericErrorParameters
                ' Zero numeric parameters and empty string parameters are left out of the report.
                If 0 <> iserr Then builder.Append(ControlChars.Cr & " Num. Par. : " & iserr)
            Next

            For Each errPar In err.ErrorParameters
                If errPar <> String.Empty Then builder.Append(ControlChars.Cr & " Err. Par. : " & errPar)
            Next

            MessageBox.Show(builder.ToString())
            ' Clearing the builder gives each error its own message box.
            builder.Remove(0, builder.Length)
        Next
    End Function

End Module
