' Stand-in for the Jet OLE DB provider (System.Data.OleDb), which does not exist under Mono.
' The .mdb file is an SQLite database: every statement, with its given SQL as written, goes to
' Mono.Data.Sqlite, which binds the ? parameters in order. Fill and Update are the framework's
' own DbDataAdapter work. Only the members that the program calls are here.

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Integer] = 3
        DBDate = 133
        VarWChar = 202
    End Enum

    Public Class OleDbConnection
        Inherits DbConnection

        Friend Sqlite As SqliteConnection

        Public Overrides Property ConnectionString As String = ""

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(Sqlite Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        ' Data Source is a Windows path relative to the working folder, where C: is a folder
        ' named c:. Each part matches what exists whatever its letter case; a missing file throws.
        Public Overrides Sub Open()
            Dim builder As New DbConnectionStringBuilder With {.ConnectionString = ConnectionString}
            Dim path As String = Directory.GetCurrentDirectory()
            For Each part As String In CStr(builder("Data Source")).Split("\"c)
                Dim found As String = Directory.GetFileSystemEntries(path).FirstOrDefault(
                    Function(entry) String.Equals(IO.Path.GetFileName(entry), part, StringComparison.OrdinalIgnoreCase))
                If found Is Nothing Then Throw New FileNotFoundException("Could not find file", IO.Path.Combine(path, part))
                path = found
            Next
            Sqlite = New SqliteConnection("Data Source=" & path)
            Sqlite.Open()
        End Sub

        ' Releases the file.
        Public Overrides Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Dispose()
            Sqlite = Nothing
        End Sub

        ''' <summary>
        ''' DataSource is empty here whatever the connection string says, while System.Data.OleDb
        ''' returns its Data Source.
        ''' </summary>
        Public Overrides ReadOnly Property Database As String = ""
        Public Overrides ReadOnly Property DataSource As String = ""
        Public Overrides ReadOnly Property ServerVersion As String = ""

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        ''' <summary>
        ''' Throws here, while System.Data.OleDb starts a transaction on the open connection.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Throw New NotSupportedException()
        End Function

        ''' <summary>
        ''' Throws here, so CreateCommand fails, while System.Data.OleDb returns a new OleDbCommand
        ''' on this connection.
        ''' </summary>
        Protected Overrides Function CreateDbCommand() As DbCommand
            Throw New NotSupportedException()
        End Function
    End Class

    Public Class OleDbCommand
        Inherits DbCommand

        Private ReadOnly List As New OleDbParameterCollection

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None
        Protected Overrides Property DbConnection As DbConnection
        Protected Overrides Property DbTransaction As DbTransaction

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return List
            End Get
        End Property

        ' The given SQL for SQLite, with the parameters' values bound in order.
        Private Function Statement() As SqliteCommand
            Dim command As New SqliteCommand(CommandText, CType(Connection, OleDbConnection).Sqlite)
            For Each parameter As OleDbParameter In List
                command.Parameters.Add(New SqliteParameter With {.Value = parameter.Stored()})
            Next
            Return command
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using command As SqliteCommand = Statement()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return Statement().ExecuteReader(behavior)
        End Function

        ''' <summary>
        ''' Throws here, while System.Data.OleDb returns the first column of the first row.
        ''' </summary>
        Public Overrides Function ExecuteScalar() As Object
            Throw New NotSupportedException()
        End Function

        Public Overrides Sub Prepare()
        End Sub

        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' Throws here, so CreateParameter fails, while System.Data.OleDb returns a new
        ''' OleDbParameter.
        ''' </summary>
        Protected Overrides Function CreateDbParameter() As DbParameter
            Throw New NotSupportedException()
        End Function
    End Class

    Public Class OleDbParameter
        Inherits DbParameter

        Public Property OleDbType As OleDbType
        ''' <summary>
        ''' DbType and OleDbType are independent here, while in System.Data.OleDb setting one
        ''' updates the other.
        ''' </summary>
        Public Overrides Property DbType As DbType
        Public Overrides Property Direction As ParameterDirection
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion
        Public Overrides Property Value As Object

        Public Sub New(name As String, dataType As OleDbType, size As Integer, srcColumn As String)
            Me.New(name, dataType, size, ParameterDirection.Input, False, 0, 0, srcColumn, DataRowVersion.Current, Nothing)
        End Sub

        ''' <summary>
        ''' Precision, scale and isNullable are dropped here, while System.Data.OleDb keeps them on
        ''' the parameter.
        ''' </summary>
        Public Sub New(parameterName As String, dbType As OleDbType, size As Integer, direction As ParameterDirection, isNullable As Boolean, precision As Byte, scale As Byte, srcColumn As String, srcVersion As DataRowVersion, value As Object)
            Me.ParameterName = parameterName
            OleDbType = dbType
            Me.Size = size
            Me.Direction = direction
            SourceColumn = srcColumn
            SourceVersion = srcVersion
            Me.Value = value
        End Sub

        ' The value as stored: a DBDate, typed text included, as yyyy-MM-dd text; text that is
        ' no date throws.
        Friend Function Stored() As Object
            If OleDbType <> OleDbType.DBDate OrElse Value Is Nothing OrElse IsDBNull(Value) Then Return Value
            Return CDate(Value).ToString("yyyy-MM-dd")
        End Function

        Public Overrides Sub ResetDbType()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly Items As New List(Of OleDbParameter)

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return Items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return Items
            End Get
        End Property

        Public Overrides Function Add(value As Object) As Integer
            Items.Add(CType(value, OleDbParameter))
            Return Items.Count - 1
        End Function

        Public Overrides Function IndexOf(parameterName As String) As Integer
            Return Items.FindIndex(Function(parameter) parameter.ParameterName = parameterName)
        End Function

        Protected Overrides Function GetParameter(index As Integer) As DbParameter
            Return Items(index)
        End Function

        Protected Overrides Function GetParameter(parameterName As String) As DbParameter
            Return Items(IndexOf(parameterName))
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return Items.GetEnumerator()
        End Function

        Public Overrides Function IndexOf(value As Object) As Integer
            Return Items.IndexOf(CType(value, OleDbParameter))
        End Function

        Public Overrides Function Contains(value As Object) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub AddRange(values As Array)
            Throw New NotSupportedException()
        End Sub

        Public Overrides Sub Clear()
            Throw New NotSupportedException()
        End Sub

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            Throw New NotSupportedException()
        End Sub

        Public Overrides Sub Insert(index As Integer, value As Object)
            Throw New NotSupportedException()
        End Sub

        Public Overrides Sub Remove(value As Object)
            Throw New NotSupportedException()
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            Throw New NotSupportedException()
        End Sub

        Public Overrides Sub RemoveAt(parameterName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            Throw New NotSupportedException()
        End Sub
    End Class

    ''' <summary>
    ''' Declares no constructor or member of its own, unlike System.Data.OleDb, whose adapter takes
    ''' a select command in a constructor and has OleDbCommand-typed command properties.
    ''' </summary>
    Public Class OleDbDataAdapter
        Inherits DbDataAdapter
    End Class

End Namespace
