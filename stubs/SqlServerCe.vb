' Stand-in for System.Data.SqlServerCe (SQL Server Compact), which this machine cannot have.
' It keeps the members the program calls and does their work through Mono.Data.Sqlite, so
' MedicalRecords.sdf is an SQLite file here. Engine errors come out as SqlCeException.
Imports System.Data.Common
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public Class SqlCeEngine
        Private ReadOnly _connectionString As String

        Public Sub New(ByVal connectionString As String)
            _connectionString = connectionString
        End Sub

        Public Sub CreateDatabase()
            SqliteConnection.CreateFile(SqlCeConnection.FilePath(_connectionString))
        End Sub
    End Class

    Public Class SqlCeConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Friend Inner As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            _connectionString = connectionString
        End Sub

        ' The file named by Data Source; takes backslashes, quotes and a file: URI as the program
        ' writes them.
        Friend Shared Function FilePath(ByVal connectionString As String) As String
            For Each part As String In connectionString.Split(";"c)
                Dim pair() As String = part.Split(New Char() {"="c}, 2)
                If pair.Length = 2 AndAlso String.Equals(pair(0).Trim(), "Data Source", StringComparison.OrdinalIgnoreCase) Then
                    Dim path As String = pair(1).Trim().Trim(""""c).Replace("\"c, "/"c)
                    If path.StartsWith("file:", StringComparison.OrdinalIgnoreCase) Then path = path.Substring(5)
                    Return IO.Path.GetFullPath(Regex.Replace(path, "/{2,}", "/"))
                End If
            Next
            Throw New ArgumentException("The connection string names no Data Source.")
        End Function

        Public Overrides Property ConnectionString() As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = value
            End Set
        End Property

        Public Overrides ReadOnly Property Database() As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource() As String
            Get
                Return FilePath(_connectionString)
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                Return "SQLite"
            End Get
        End Property

        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                If Inner Is Nothing Then Return ConnectionState.Closed
                Return Inner.State
            End Get
        End Property

        Public Overrides Sub Open()
            Dim connection As New SqliteConnection("Data Source=" & FilePath(_connectionString) & ";FailIfMissing=True")
            Try
                connection.Open()
            Catch ex As SqliteException
                Throw New SqlCeException(ex)
            End Try
            Inner = connection
        End Sub

        Public Overrides Sub Close()
            If Inner IsNot Nothing Then Inner.Dispose()
            Inner = Nothing
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            ' Transactions cannot be started in this stub, unlike SQL Server Compact, whose
            ' SqlCeConnection.BeginTransaction returns a working transaction.
            Throw New NotSupportedException()
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New SqlCeCommand("", Me)
        End Function
    End Class

    Public Class SqlCeCommand
        Inherits DbCommand

        Private _connection As SqlCeConnection
        Private ReadOnly _parameters As New SqlCeParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As SqlCeConnection)
            Me.CommandText = commandText
            _connection = connection
        End Sub

        Public Overrides Property CommandText() As String
        Public Overrides Property CommandTimeout() As Integer
        Public Overrides Property CommandType() As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible() As Boolean
        Public Overrides Property UpdatedRowSource() As UpdateRowSource

        Public Shadows Property Connection() As SqlCeConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As SqlCeConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection() As DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As DbConnection)
                _connection = CType(value, SqlCeConnection)
            End Set
        End Property

        Protected Overrides Property DbTransaction() As DbTransaction

        Public Shadows ReadOnly Property Parameters() As SqlCeParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection() As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' Does nothing in this stub. The real SqlCeCommand.Prepare compiles the command ahead of
        ''' running it, and that step is absent here.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New SqlCeParameter()
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Try
                Return EngineCommand().ExecuteNonQuery()
            Catch ex As SqliteException
                Throw New SqlCeException(ex)
            End Try
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Try
                Return EngineCommand().ExecuteScalar()
            Catch ex As SqliteException
                Throw New SqlCeException(ex)
            End Try
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Try
                Return EngineCommand().ExecuteReader(behavior)
            Catch ex As SqliteException
                Throw New SqlCeException(ex)
            End Try
        End Function

        Private Function EngineCommand() As SqliteCommand
            If _connection Is Nothing OrElse _connection.Inner Is Nothing Then
                Throw New InvalidOperationException("The connection is not open.")
            End If
            ' The text is always run as plain SQL, whatever CommandType says. SQL Server Compact
            ' also honours CommandType.TableDirect, which this stub does not.
            Dim command As New SqliteCommand(EngineText(CommandText), _connection.Inner)
            For Each parameter As SqlCeParameter In _parameters
                ' Only the name and value reach the engine. DbType, Size and Direction are
                ' dropped, so the value's own .NET type decides how SQLite stores it, unlike SQL
                ' Server Compact, which converts values to the parameter's declared type.
                command.Parameters.Add(New SqliteParameter(parameter.ParameterName, EngineValue(parameter.Value)))
            Next
            Return command
        End Function

        ' SQL Server Compact nests joins as "A JOIN B JOIN C ON c1 ON c2", which SQLite does not
        ' parse. An ON that follows another ON's condition, with no JOIN and no closing bracket of
        ' a nested join between, becomes AND: the same rows for inner joins.
        Friend Shared Function EngineText(ByVal sql As String) As String
            Dim pieces() As String = Regex.Split(sql, "\bON\b", RegexOptions.IgnoreCase)
            Dim text As New Text.StringBuilder(pieces(0))
            For i As Integer = 1 To pieces.Length - 1
                If i > 1 AndAlso Not Regex.IsMatch(pieces(i - 1), "\bJOIN\b", RegexOptions.IgnoreCase) AndAlso _
                        pieces(i - 1).Split(")"c).Length <= pieces(i - 1).Split("("c).Length Then
                    text.Append("AND")
                Else
                    text.Append("ON")
                End If
                text.Append(pieces(i))
            Next
            Return text.ToString()
        End Function

        ' SQL Server Compact turns the text 'yyyyMMdd HH:mm:ss' into a datetime; SQLite keeps it as
        ' text that does not read back as a date, so it is sent as a date.
        Private Shared Function EngineValue(ByVal value As Object) As Object
            Dim stamp As DateTime
            If TypeOf value Is String AndAlso DateTime.TryParseExact(CStr(value), "yyyyMMdd HH:mm:ss", _
                    CultureInfo.InvariantCulture, DateTimeStyles.None, stamp) Then
                Return stamp
            End If
            If value Is Nothing Then Return DBNull.Value
            Return value
        End Function
    End Class

    Public Class SqlCeParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal value As Object)
            Me.ParameterName = parameterName
            Me.Value = value
        End Sub

        Public Overrides Property DbType() As DbType = DbType.Object
        Public Overrides Property Direction() As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable() As Boolean
        Public Overrides Property ParameterName() As String = ""
        Public Overrides Property Size() As Integer
        Public Overrides Property SourceColumn() As String = ""
        Public Overrides Property SourceColumnNullMapping() As Boolean
        Public Overrides Property SourceVersion() As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value() As Object

        Public Overrides Sub ResetDbType()
            DbType = DbType.Object
        End Sub
    End Class

    Public Class SqlCeParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _items As New List(Of SqlCeParameter)

        Public Overloads Function Add(ByVal parameter As SqlCeParameter) As SqlCeParameter
            _items.Add(parameter)
            Return parameter
        End Function

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As SqlCeParameter
            Return Add(New SqlCeParameter(parameterName, value))
        End Function

        Public Overloads Overrides Function Add(ByVal value As Object) As Integer
            _items.Add(CType(value, SqlCeParameter))
            Return _items.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each value As Object In values
                Add(value)
            Next
        End Sub

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return _items.Contains(TryCast(value, SqlCeParameter))
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(_items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides ReadOnly Property Count() As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot() As Object
            Get
                Return _items
            End Get
        End Property

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function

        Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return _items(index)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return _items(IndexOf(parameterName))
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return _items.IndexOf(TryCast(value, SqlCeParameter))
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return _items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            _items.Insert(index, CType(value, SqlCeParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            _items.Remove(CType(value, SqlCeParameter))
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            _items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            _items(index) = CType(value, SqlCeParameter)
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            _items(IndexOf(parameterName)) = CType(value, SqlCeParameter)
        End Sub
    End Class

    Public Class SqlCeDataAdapter
        Inherits DbDataAdapter

        Public Shadows Property SelectCommand() As SqlCeCommand
            Get
                Return CType(MyBase.SelectCommand, SqlCeCommand)
            End Get
            Set(ByVal value As SqlCeCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand() As SqlCeCommand
            Get
                Return CType(MyBase.InsertCommand, SqlCeCommand)
            End Get
            Set(ByVal value As SqlCeCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand() As SqlCeCommand
            Get
                Return CType(MyBase.UpdateCommand, SqlCeCommand)
            End Get
            Set(ByVal value As SqlCeCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand() As SqlCeCommand
            Get
                Return CType(MyBase.DeleteCommand, SqlCeCommand)
            End Get
            Set(ByVal value As SqlCeCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

    Public Class SqlCeException
        Inherits DbException

        Private ReadOnly _errors As New SqlCeErrorCollection

        Friend Sub New(ByVal engineError As SqliteException)
            MyBase.New(engineError.Message)
            _errors.Add(New SqlCeError(engineError))
        End Sub

        Public ReadOnly Property Errors() As SqlCeErrorCollection
            Get
                Return _errors
            End Get
        End Property
    End Class

    Public Class SqlCeErrorCollection
        Inherits CollectionBase

        Friend Sub Add(ByVal item As SqlCeError)
            List.Add(item)
        End Sub
    End Class

    Public Class SqlCeError
        Private ReadOnly _message As String
        Private ReadOnly _nativeError As Integer
        Private ReadOnly _errorParameters() As String = {"", "", ""}

        Friend Sub New(ByVal engineError As SqliteException)
            ' Mono.Data.Sqlite puts "SQLite error" and a line break before the engine's own message.
            _message = engineError.Message.Substring(engineError.Message.IndexOf(ControlChars.Lf) + 1).Trim()
            _nativeError = CInt(engineError.ErrorCode)
            ' SQLite names the object at fault after the last colon, as in "no such table: tblX".
            Dim colon As Integer = _message.LastIndexOf(": ")
            If colon >= 0 Then _errorParameters(0) = _message.Substring(colon + 2).Trim()
        End Sub

        ' E_FAIL, the HResult of SQL Server Compact's engine errors.
        Public ReadOnly Property HResult() As Integer
            Get
                ' Fixed for every error in this stub. SQL Server Compact reports an HResult that
                ' depends on the error.
                Return &H80004005
            End Get
        End Property

        Public ReadOnly Property Message() As String
            Get
                Return _message
            End Get
        End Property

        Public ReadOnly Property NativeError() As Integer
            Get
                Return _nativeError
            End Get
        End Property

        Public ReadOnly Property Source() As String
            Get
                Return "SQLite"
            End Get
        End Property

        Public ReadOnly Property NumericErrorParameters() As Integer()
            Get
                ' Always three zeros in this stub. SQL Server Compact fills these from the error
                ' itself.
                Return New Integer() {0, 0, 0}
            End Get
        End Property

        Public ReadOnly Property ErrorParameters() As String()
            Get
                Return _errorParameters
            End Get
        End Property
    End Class

End Namespace
