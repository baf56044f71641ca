' Stand-in for ADOX (ADO Extensions for DDL and Security), a Windows COM library: the catalog through
' which DBAccess creates databases and tables and DBAccess and DBValidat read their layout. It works
' on the OleDb stand-in's SQLite files. Tables and columns are listed in name order, as Jet's ADOX
' lists them; a text column of size n is an NVARCHAR(n) column that compares without regard to
' case, as Jet's text does; the stand-in's password table is not listed.
Imports System.Data.OleDb
Imports System.Runtime.InteropServices

Namespace Global.ADOX

    ''' <summary>
    ''' Maps the catalog onto SQLite: the table and column lists come from its schema, and each
    ''' appended table becomes a CREATE TABLE statement.
    ''' </summary>
    Public Enum DataTypeEnum
        adVarWChar = 202
    End Enum

    Public Enum KeyTypeEnum
        adKeyPrimary = 1
    End Enum

    Public Class Catalog
        Private mConnection As ADODB.Connection
        Private mTables As Tables

        ' A new, empty database; the string's Jet OLEDB:Database Password becomes its password.
        Public Sub Create(ByVal ConnectString As String)
            ' Unlike ADOX, Create does not set ActiveConnection to the new database, so the caller
            ' must open a connection and assign it.
            Try
                OleDbConnection.Create(ConnectString)
            Catch ex As OleDbException
                Throw New COMException(ex.Message, ex.ErrorCode)
            End Try
        End Sub

        Public Property ActiveConnection As ADODB.Connection
            Get
                Return mConnection
            End Get
            Set(ByVal value As ADODB.Connection)
                mConnection = value
                mTables = Nothing
            End Set
        End Property

        Public ReadOnly Property Tables As Tables
            Get
                If mTables Is Nothing Then mTables = New Tables(Me)
                Return mTables
            End Get
        End Property

        Friend Function Query(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
            Dim da As New OleDbDataAdapter(sql, mConnection.Jet)
            Dim dt As New DataTable
            For Each v As Object In values
                da.SelectCommand.Parameters.Add(New OleDbParameter With {.Value = v})
            Next
            da.Fill(dt)
            Return dt
        End Function

        Friend Sub Execute(ByVal sql As String)
            Call New OleDbCommand(sql, mConnection.Jet).ExecuteNonQuery()
            mTables = Nothing
        End Sub
    End Class

    Friend Module Lookup
        ' An item by ordinal or by name, as the ADOX collections give them.
        Function Find(Of T)(ByVal items As List(Of T), ByVal index As Object, ByVal name As Func(Of T, String)) As T
            Dim i As Integer = If(TypeOf index Is String, items.FindIndex(Function(x) String.Compare(name(x), CStr(index), True) = 0), CInt(index))
            If i < 0 Or i >= items.Count Then Throw New COMException("Item cannot be found in the collection corresponding to the requested name or ordinal.", -2146825023)
            Return items(i)
        End Function
    End Module

    Public Class Tables
        Private ReadOnly mCatalog As Catalog
        Private ReadOnly mItems As New List(Of Table)

        Friend Sub New(ByVal catalog As Catalog)
            mCatalog = catalog
            For Each t As DataRow In catalog.Query("SELECT name FROM sqlite_master WHERE type = 'table' AND name <> ? ORDER BY name COLLATE NOCASE", OleDbConnection.PasswordTable).Rows
                Dim table As New Table
                table.Name = CStr(t(0))
                For Each c As DataRow In catalog.Query("SELECT name, type FROM pragma_table_info(?) ORDER BY name COLLATE NOCASE", table.Name).Rows
                    ' The size n of NVARCHAR(n).
                    table.Columns.Append(c(0), DataTypeEnum.adVarWChar, CInt(Val(Mid(CStr(c(1)), InStr(CStr(c(1)), "(") + 1))))
                Next
                mItems.Add(table)
            Next
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return mItems.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal Index As Object) As Table
            Get
                Return Find(mItems, Index, Function(x) x.Name)
            End Get
        End Property

        Public Sub Append(ByVal Item As Object)
            Dim t As Table = CType(Item, Table)
            Dim parts As New List(Of String)
            For Each c As Column In t.Columns.Items
                parts.Add("[" & c.Name & "] NVARCHAR(" & c.DefinedSize & ") COLLATE NOCASE")
            Next
            If t.Keys.KeyColumn IsNot Nothing Then parts.Add("CONSTRAINT [" & t.Keys.KeyName & "] PRIMARY KEY ([" & t.Keys.KeyColumn & "])")
            mCatalog.Execute("CREATE TABLE [" & t.Name & "] (" & String.Join(", ", parts) & ")")
        End Sub
    End Class

    Public Class Table
        Public Property Name As String
        Public ReadOnly Property Columns As New Columns
        Public ReadOnly Property Keys As New Keys
    End Class

    Public Class Columns
        Friend ReadOnly Items As New List(Of Column)

        Public ReadOnly Property Count As Integer
            Get
                Return Items.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal Index As Object) As Column
            Get
                Return Find(Items, Index, Function(x) x.Name)
            End Get
        End Property

        ''' <summary>
        ''' Type is ignored, so every column becomes NVARCHAR, unlike ADOX.
        ''' </summary>
        Public Sub Append(ByVal Item As Object, ByVal Type As DataTypeEnum, ByVal DefinedSize As Integer)
            Dim c As New Column
            c.Name = CStr(Item)
            c.DefinedSize = DefinedSize
            Items.Add(c)
        End Sub
    End Class

    Public Class Column
        Public Property Name As String
        Public Property DefinedSize As Integer
        Public ReadOnly Property Properties As New Properties
    End Class

    Public Class Keys
        Friend KeyName, KeyColumn As String

        ' The table's primary key on one column.
        Public Sub Append(ByVal Item As Object, ByVal Type As KeyTypeEnum, ByVal Column As Object)
            ' Only one key is kept and its type is ignored, whereas ADOX keeps every appended key
            ' with its type.
            KeyName = CStr(Item)
            KeyColumn = CStr(Column)
        End Sub
    End Class

    Public Class Properties
        Private ReadOnly mItems As New Dictionary(Of String, [Property])(StringComparer.OrdinalIgnoreCase)

        Default Public ReadOnly Property Item(ByVal Index As Object) As [Property]
            Get
                ' Any name gives a property, a new one being empty, and no value reaches the
                ' database, whereas ADOX rejects unknown names.
                If Not mItems.ContainsKey(CStr(Index)) Then mItems(CStr(Index)) = New [Property]
                Return mItems(CStr(Index))
            End Get
        End Property
    End Class

    Public Class [Property]
        Public Property Value As Object
    End Class

End Namespace
