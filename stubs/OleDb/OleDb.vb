' Stand-in for System.Data.OleDb. Mono has no OLE DB, and the Jet engine with its Pharmacy.mdb
' can't be had, so these classes hand the SQL, unchanged, to SQLite through Mono.Data.Sqlite.
' Parameters bind by position, as OLE DB binds "?"; |DataDirectory| is the program's folder; the
' password in the connection string is ignored. When the database file is missing, it is made
' from the .sql file of the same name beside it. Every result is read to the end at once, so no
' connection keeps the file locked, and a busy timeout lets the forms' connections share it.
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Private connString As String = ""
        Friend Inner As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            connString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return connString
            End Get
            Set(ByVal value As String)
                connString = value
            End Set
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        ''' <summary>The database file named by Data Source, with |DataDirectory| resolved.</summary>
        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim builder As New DbConnectionStringBuilder()
                builder.ConnectionString = connString
                Dim dataDirectory As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                If String.IsNullOrEmpty(dataDirectory) Then dataDirectory = AppDomain.CurrentDomain.BaseDirectory
                Dim file As String = CStr(builder("Data Source")).Replace("|DataDirectory|", dataDirectory.TrimEnd("\"c, "/"c) & "\")
                Return file.Replace("\"c, Path.DirectorySeparatorChar)
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' A fixed string, given even while the connection is closed; OleDbConnection
                ' reports the provider's version and throws InvalidOperationException while
                ' closed.
                Return "SQLite"
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                If Inner Is Nothing Then Return ConnectionState.Closed
                Return Inner.State
            End Get
        End Property

        ''' <summary>
        ''' The name is ignored here; OleDbConnection switches the open connection to that database.
        ''' </summary>
        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
        End Sub

        Public Overrides Sub Open()
            Dim file As String = DataSource
            Dim script As String = Path.ChangeExtension(file, ".sql")
            Dim create As Boolean = Not System.IO.File.Exists(file) AndAlso System.IO.File.Exists(script)
            ' A second Open just starts another SQLite connection, whereas OleDbConnection throws
            ' InvalidOperationException when it is already open.
            Inner = New SqliteConnection("Data Source=" & file & ";Version=3")
            Inner.Open()
            Using pragma As New SqliteCommand("PRAGMA busy_timeout=30000", Inner)
                pragma.ExecuteNonQuery()
            End Using
            If create Then
                Using cmd As New SqliteCommand(System.IO.File.ReadAllText(script), Inner)
                    cmd.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Overrides Sub Close()
            If Inner IsNot Nothing Then
                Inner.Close()
                Inner = Nothing
            End If
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            ' The isolation level asked for is not passed on, unlike in OleDbConnection.
            Return New OleDbTransaction(Me, Inner.BeginTransaction())
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function
    End Class

    Public Class OleDbCommand
        Inherits DbCommand

        Private ReadOnly params As New OleDbParameterCollection()
        Private conn As OleDbConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String)
            CommandText = cmdText
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            conn = connection
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection, ByVal transaction As OleDbTransaction)
            Me.New(cmdText, connection)
            DbTransaction = transaction
        End Sub

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource

        Public Shadows Property Connection As OleDbConnection
            Get
                Return conn
            End Get
            Set(ByVal value As OleDbConnection)
                conn = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return conn
            End Get
            Set(ByVal value As DbConnection)
                conn = DirectCast(value, OleDbConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return params
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return params
            End Get
        End Property

        Protected Overrides Property DbTransaction As DbTransaction

        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            ' Gives a SqliteParameter where OleDbCommand gives an OleDbParameter, and AddWithValue
            ' does the same.
            Return New SqliteParameter()
        End Function

        ''' <summary>The same SQL for SQLite, with the parameters unnamed, so they bind in order.</summary>
        Private Function ToSqlite() As SqliteCommand
            If conn Is Nothing OrElse conn.State <> ConnectionState.Open Then
                ' The message names ExecuteReader whatever was called, whereas OleDbCommand names
                ' the method that was called.
                Throw New InvalidOperationException("ExecuteReader requires an open and available Connection. The connection's current state is closed.")
            End If
            ' CommandType, CommandTimeout and Transaction go unused, so no stored-procedure call
            ' or timeout applies. A command left without its connection's pending transaction is
            ' not refused, as OleDbCommand would refuse it.
            Dim cmd As New SqliteCommand(CommandText, conn.Inner)
            For Each p As DbParameter In params
                Dim value As Object = p.Value
                ' OleDb treats a Nothing value as no value given and fails when the query has no
                ' default for it; here it binds as NULL.
                If value Is Nothing Then value = DBNull.Value
                cmd.Parameters.Add(New SqliteParameter() With {.Value = value})
            Next
            Return cmd
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using cmd As SqliteCommand = ToSqlite()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using cmd As SqliteCommand = ToSqlite()
                Return cmd.ExecuteScalar()
            End Using
        End Function

        ''' <summary>
        ''' The behavior argument is ignored, so CloseConnection, for one, leaves the connection
        ''' open, unlike OleDbCommand.
        ''' </summary>
        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Dim table As New DataTable()
            Using cmd As SqliteCommand = ToSqlite()
                Using reader As SqliteDataReader = cmd.ExecuteReader()
                    For i As Integer = 0 To reader.FieldCount - 1
                        Dim name As String = reader.GetName(i)
                        ' A DataTable needs distinct names, so a repeated name gets its index
                        ' added: a second Name at index 3 becomes Name3. An OleDbDataReader
                        ' reports the name unchanged.
                        If table.Columns.Contains(name) Then name = name & i
                        table.Columns.Add(name, reader.GetFieldType(i))
                    Next
                    Dim values(reader.FieldCount - 1) As Object
                    While reader.Read()
                        reader.GetValues(values)
                        table.Rows.Add(values)
                    End While
                End Using
            End Using
            Return table.CreateDataReader()
        End Function
    End Class

    ' A transaction on the connection's SQLite file: the connection's commands run inside it until
    ' Commit or Rollback.
    Public Class OleDbTransaction
        Inherits DbTransaction

        Private ReadOnly conn As OleDbConnection
        Private ReadOnly inner As SqliteTransaction

        Friend Sub New(ByVal connection As OleDbConnection, ByVal transaction As SqliteTransaction)
            conn = connection
            inner = transaction
        End Sub

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return conn
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return inner.IsolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            inner.Commit()
        End Sub

        Public Overrides Sub Rollback()
            inner.Rollback()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly items As New List(Of DbParameter)

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As DbParameter
            Dim p As New SqliteParameter(parameterName, value)
            items.Add(p)
            Return p
        End Function

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return items
            End Get
        End Property

        Public Overrides Function Add(ByVal value As Object) As Integer
            items.Add(DirectCast(value, DbParameter))
            Return items.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each value As Object In values
                Add(value)
            Next
        End Sub

        Public Overrides Sub Clear()
            items.Clear()
        End Sub

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return items.Contains(TryCast(value, DbParameter))
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return items.GetEnumerator()
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return items.IndexOf(TryCast(value, DbParameter))
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return items.FindIndex(Function(p) p.ParameterName = parameterName)
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            items.Insert(index, DirectCast(value, DbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            items.Remove(TryCast(value, DbParameter))
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return items(index)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return items(IndexOf(parameterName))
        End Function

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            items(index) = value
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            items(IndexOf(parameterName)) = value
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            Me.SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return DirectCast(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property
    End Class

End Namespace
