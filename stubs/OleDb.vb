' Stand-in for System.Data.OleDb with the Jet 4.0 provider (.mdb databases), which Mono does not
' supply (its OleDb types throw "OleDb is not implemented"): only the members that the program and
' its table adapters call. One database path is one SQLite file, reached through Mono.Data.Sqlite.
' The database password is kept in the file's table MSysPassword. While a connection is open, the
' lock file <name>.ldb stands beside the database, as with Jet. "?" placeholders bind by position.
Imports System.Data.Common
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' Connections open the SQLite file after matching its stored password and share a per-file
    ''' count for the lock file. Commands copy their text and parameter values into SQLite commands
    ''' on that connection, and row updates reach DbCommandBuilder through the adapter.
    ''' </summary>
    Public Class OleDbException
        Inherits DbException

        Public Sub New(ByVal message As String, ByVal errorCode As Integer)
            MyBase.New(message, errorCode)
        End Sub
    End Class

    Public Class OleDbConnection
        Inherits DbConnection
        Friend Const PasswordTable As String = "MSysPassword"
        Private Const PasswordKey As String = "Jet OLEDB:Database Password"
        ' Open connections per database file, for the lock file.
        Private Shared ReadOnly Users As New Dictionary(Of String, Integer)
        Private mConString As String = ""
        Private mPath As String
        Friend Db As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            mConString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return mConString
            End Get
            Set(ByVal value As String)
                mConString = value
            End Set
        End Property

        ' The value of one key of an OLE DB connection string ("" when it is absent).
        Friend Shared Function Part(ByVal conString As String, ByVal key As String) As String
            ' Each ';' splits the string and no value is unquoted, unlike OleDb's parser, so a
            ' quoted value, or one that holds a semicolon, is not read as OleDb reads it.
            For Each item As String In conString.Split(";"c)
                Dim i As Integer = item.IndexOf("="c)
                If i > 0 AndAlso String.Compare(item.Substring(0, i).Trim, key, True) = 0 Then Return item.Substring(i + 1).Trim
            Next
            Return ""
        End Function

        ' The Data Source path as the file system sees it: native code gets no MONO_IOMAP.
        Friend Shared Function FilePath(ByVal conString As String) As String
            Return Path.GetFullPath(Part(conString, "Data Source").Replace("\"c, "/"c))
        End Function

        ' A new, empty database with the password of the connection string (ADOX Catalog.Create).
        Friend Shared Sub Create(ByVal conString As String)
            Dim dbFile As String = FilePath(conString)
            If File.Exists(dbFile) Then Throw New OleDbException("Database already exists.", -2147217897)
            Using con As New SqliteConnection("Data Source=" & dbFile)
                con.Open()
                Run(con, "CREATE TABLE " & PasswordTable & " (Password TEXT)")
                Run(con, "INSERT INTO " & PasswordTable & " VALUES (?)", Part(conString, PasswordKey))
            End Using
        End Sub

        Private Shared Function Run(ByVal con As SqliteConnection, ByVal sql As String, ByVal ParamArray values() As Object) As Object
            Using cmd As SqliteCommand = con.CreateCommand
                cmd.CommandText = sql
                For Each v As Object In values
                    cmd.Parameters.Add(New SqliteParameter With {.Value = v})
                Next
                Return cmd.ExecuteScalar
            End Using
        End Function

        Public Overrides Sub Open()
            ' Only Data Source and the database password are read. Provider, Mode and other keys
            ' are ignored, so an exclusive or read-only open is not enforced as Jet enforces it.
            Dim dbFile As String = FilePath(mConString)
            Dim stored As String
            If Db IsNot Nothing Then Throw New InvalidOperationException("The connection is already open.")
            If Not File.Exists(dbFile) Then Throw New OleDbException("Could not find file '" & dbFile & "'.", -2147467259)
            Db = New SqliteConnection("Data Source=" & dbFile)
            Try
                Db.Open()
                stored = CStr(Run(Db, "SELECT Password FROM " & PasswordTable))
            Catch ex As SqliteException
                Db.Dispose()
                Db = Nothing
                Throw New OleDbException("Unrecognized database format '" & dbFile & "'.", -2147467259)
            End Try
            ' A database without a password opens with any.
            If stored <> "" And stored <> Part(mConString, PasswordKey) Then
                Db.Dispose()
                Db = Nothing
                Throw New OleDbException("Not a valid password.", -2147217843)
            End If
            mPath = dbFile
            Lock(1)
        End Sub

        ' ALTER DATABASE PASSWORD new old; NULL stands for no password.
        Friend Sub ChangePassword(ByVal newPass As String, ByVal oldPass As String)
            If newPass.ToUpper = "NULL" Then newPass = ""
            If oldPass.ToUpper = "NULL" Then oldPass = ""
            If CStr(Run(Db, "SELECT Password FROM " & PasswordTable)) <> oldPass Then Throw New OleDbException("Not a valid password.", -2147217843)
            Run(Db, "UPDATE " & PasswordTable & " SET Password = ?", newPass)
        End Sub

        ' The lock file stands while any connection to the database is open.
        Private Sub Lock(ByVal change As Integer)
            Dim ldb As String = Path.ChangeExtension(mPath, ".ldb")
            Dim count As Integer
            SyncLock Users
                ' Counts only this process's connections, whereas Jet's lock file tracks the users
                ' of every process.
                Users.TryGetValue(mPath, count)
                count += change
                Users(mPath) = count
                If count = 1 And change = 1 Then File.Create(ldb).Dispose()
                If count = 0 Then
                    Users.Remove(mPath)
                    File.Delete(ldb)
                End If
            End SyncLock
        End Sub

        Public Overrides Sub Close()
            If Db Is Nothing Then Exit Sub
            Db.Dispose()
            Db = Nothing
            Lock(-1)
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(Db Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return Part(mConString, "Data Source")
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' This value is fixed, whereas OleDb reports the provider's own version.
                Return "04.00.0000"
            End Get
        End Property

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            ' Throws, whereas OleDb with Jet supports transactions.
            Throw New NotSupportedException
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function
    End Class

    Public Class OleDbCommand
        Inherits DbCommand
        Private mConnection As OleDbConnection
        Private mText As String = ""
        Private mType As CommandType = CommandType.Text
        ''' <summary>
        ''' Stored but never applied, like CommandType: SQLite gets no timeout, and every command
        ''' runs as plain text, whereas OleDb honours both.
        ''' </summary>
        Private mTimeout As Integer = 30
        Private mRowSource As UpdateRowSource = UpdateRowSource.Both
        Private ReadOnly mParameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            mText = cmdText
            mConnection = connection
        End Sub

        Public Overrides Property CommandText As String
            Get
                Return mText
            End Get
            Set(ByVal value As String)
                mText = value
            End Set
        End Property

        Public Overrides Property CommandType As CommandType
            Get
                Return mType
            End Get
            Set(ByVal value As CommandType)
                mType = value
            End Set
        End Property

        Public Overrides Property CommandTimeout As Integer
            Get
                Return mTimeout
            End Get
            Set(ByVal value As Integer)
                mTimeout = value
            End Set
        End Property

        Public Overrides Property UpdatedRowSource As UpdateRowSource
            Get
                Return mRowSource
            End Get
            Set(ByVal value As UpdateRowSource)
                mRowSource = value
            End Set
        End Property

        Public Overrides Property DesignTimeVisible As Boolean

        Public Shadows Property Connection As OleDbConnection
            Get
                Return mConnection
            End Get
            Set(ByVal value As OleDbConnection)
                mConnection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return mConnection
            End Get
            Set(ByVal value As DbConnection)
                mConnection = CType(value, OleDbConnection)
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return mParameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return mParameters
            End Get
        End Property

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter
        End Function

        ' The SQLite command for this one, its parameters bound by position, whatever their names.
        Private Function Statement() As SqliteCommand
            If mConnection Is Nothing OrElse mConnection.Db Is Nothing Then Throw New InvalidOperationException("The command needs an open connection.")
            Dim cmd As SqliteCommand = mConnection.Db.CreateCommand
            cmd.CommandText = mText
            For Each p As OleDbParameter In mParameters
                cmd.Parameters.Add(New SqliteParameter With {.Value = p.Value})
            Next
            Return cmd
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Dim m As Match = Regex.Match(mText, "^\s*ALTER\s+DATABASE\s+PASSWORD\s+(\S+)\s+(\S+)\s*$", RegexOptions.IgnoreCase)
            ' Run here instead of in SQLite, without the exclusive open that Jet needs before it
            ' changes a password.
            If m.Success AndAlso mConnection IsNot Nothing AndAlso mConnection.Db IsNot Nothing Then
                mConnection.ChangePassword(m.Groups(1).Value, m.Groups(2).Value)
                Return 0
            End If
            Using cmd As SqliteCommand = Statement()
                Return cmd.ExecuteNonQuery
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using cmd As SqliteCommand = Statement()
                Return cmd.ExecuteScalar
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return Statement().ExecuteReader(behavior)
        End Function

        ''' <summary>
        ''' Does nothing, whereas OleDb prepares the command on the provider.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        ''' <summary>
        ''' Does nothing, whereas OleDb asks the provider to stop the command.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub
    End Class

    Public Class OleDbParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        ''' <summary>
        ''' dataType, precision and scale are dropped, and no Direction is ever applied, so values
        ''' reach SQLite as they are and output parameters are never filled, unlike OleDb.
        ''' </summary>
        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, _
                       ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, _
                       ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
            ParameterName = name
            Me.Size = size
            Me.Direction = direction
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub

        Public Overrides Property DbType As DbType = DbType.String
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Public Overrides Sub ResetDbType()
            DbType = DbType.String
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits DbParameterCollection
        Private ReadOnly mItems As New List(Of OleDbParameter)

        Public Overloads Function Add(ByVal value As OleDbParameter) As OleDbParameter
            mItems.Add(value)
            Return value
        End Function

        Default Public Shadows Property Item(ByVal index As Integer) As OleDbParameter
            Get
                Return mItems(index)
            End Get
            Set(ByVal value As OleDbParameter)
                mItems(index) = value
            End Set
        End Property

        Public Overloads Overrides Function Add(ByVal value As Object) As Integer
            mItems.Add(CType(value, OleDbParameter))
            Return mItems.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each v As Object In values
                Add(v)
            Next
        End Sub

        Public Overrides Sub Clear()
            mItems.Clear()
        End Sub

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(mItems, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return mItems.Count
            End Get
        End Property

        Public Overrides Function GetEnumerator() As IEnumerator
            Return mItems.GetEnumerator
        End Function

        Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return mItems(index)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return mItems(IndexOf(parameterName))
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return mItems.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return mItems.FindIndex(Function(p) String.Compare(p.ParameterName, parameterName, True) = 0)
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            mItems.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            mItems.Remove(CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            mItems.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            mItems.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            mItems(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            mItems(IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return CType(mItems, ICollection).SyncRoot
            End Get
        End Property
    End Class

    ' Fill and Update come from DbDataAdapter.
    Public Class OleDbDataAdapter
        Inherits DbDataAdapter
        Friend Builder As OleDbCommandBuilder

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return CType(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As OleDbCommand
            Get
                Return CType(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As OleDbCommand
            Get
                Return CType(MyBase.UpdateCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As OleDbCommand
            Get
                Return CType(MyBase.DeleteCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property

        ' A command builder supplies the INSERT, UPDATE and DELETE that the adapter lacks.
        Protected Overrides Sub OnRowUpdating(ByVal value As RowUpdatingEventArgs)
            ' The base is not called and the adapter declares no RowUpdating or RowUpdated events,
            ' whereas OleDb raises them for handlers.
            If Builder IsNot Nothing Then Builder.Supply(value)
        End Sub
    End Class

    ' INSERT, UPDATE and DELETE written by DbCommandBuilder from the adapter's SELECT.
    Public Class OleDbCommandBuilder
        Inherits DbCommandBuilder

        Public Sub New()
        End Sub

        Public Sub New(ByVal adapter As OleDbDataAdapter)
            DataAdapter = adapter
        End Sub

        Friend Sub Supply(ByVal e As RowUpdatingEventArgs)
            RowUpdatingHandler(e)
        End Sub

        Protected Overrides Sub SetRowUpdatingHandler(ByVal adapter As DbDataAdapter)
            Dim da As OleDbDataAdapter = CType(adapter, OleDbDataAdapter)
            da.Builder = If(da.Builder Is Me, Nothing, Me)
        End Sub

        ''' <summary>
        ''' Empty, whereas OleDb's builder sets each parameter's type, precision and scale from the
        ''' schema.
        ''' </summary>
        Protected Overrides Sub ApplyParameterInfo(ByVal parameter As DbParameter, ByVal row As DataRow, ByVal statementType As StatementType, ByVal whereClause As Boolean)
        End Sub

        Protected Overrides Function GetParameterName(ByVal parameterOrdinal As Integer) As String
            Return "p" & parameterOrdinal
        End Function

        Protected Overrides Function GetParameterName(ByVal parameterName As String) As String
            Return parameterName
        End Function

        Protected Overrides Function GetParameterPlaceholder(ByVal parameterOrdinal As Integer) As String
            Return "?"
        End Function
    End Class

End Namespace
