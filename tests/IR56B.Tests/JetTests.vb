Imports IR56B

' The database work of J1 (a new database), J3 (login: wrong password, changed field size) and
' J4 (change password), through the program's own calls on the Jet stand-in.
Public Class JetTests

    ' A new database made as StartupM makes it (J1), in a folder of its own.
    Private Shared Function NewDatabase() As String
        Dim db As String = Path.Combine(Path.GetTempPath, Guid.NewGuid.ToString("N")) & "\ir56b.mdb"
        Directory.CreateDirectory(Path.GetDirectoryName(db.Replace("\", "/")))
        IR56B.My.Settings.strDBPath = db
        IR56B.My.Settings.strPass = "DB_PASSWORD"
        IR56B.My.Settings.strDBCon = DBAccess.SetConString(db, IR56B.My.Settings.strPass)
        IR56B.My.Settings.ir56bConnectionString = IR56B.My.Settings.strDBCon
        DBAccess.DBCreate(IR56B.My.Settings.strDBCon)
        DBAccess.CR_Employer(IR56B.My.Settings.strDBCon)
        DBAccess.CR_Employee(IR56B.My.Settings.strDBCon)
        DBAccess.Add_HeaderRecord_Employer(IR56B.My.Settings.strDBCon)
        DBAccess.Add_HeaderRecord_Employee(IR56B.My.Settings.strDBCon)
        Return db
    End Function

    <Fact>
    Public Sub NewDatabaseHoldsTheHeaderRowBehindThePassword()
        Dim db As String = NewDatabase()
        Dim ldb As String = db.Replace(".mdb", ".ldb")
        Dim employer As New ir56bDS.EmployerDataTable
        Dim emprTA As New ir56bDSTableAdapters.EmployerTableAdapter
        emprTA.Connection.ConnectionString = DBAccess.SetConString(db, "DB_PASSWORD")
        emprTA.Connection.Open()
        Assert.True(File.Exists(ldb))
        emprTA.Fill(employer)
        emprTA.Connection.Close()
        Assert.False(File.Exists(ldb))
        Assert.Equal(1, employer.Rows.Count)
        Assert.Equal(DBValidat.ProgramVersion, employer(0).EmprVersion)
        Assert.True(DBValidat.CheckDBField(IR56B.My.Settings.strDBCon))
        ' Startup finds a password and goes to the login screen, not to the conversion.
        Assert.False(DBAccess.CheckDBVersion(db, ""))
        Assert.False(DBAccess.DBNoPass)
    End Sub

    ' Err.Number of the field check (CheckDBField) on the database opened with this password.
    Private Shared Function OpenError(ByVal db As String, ByVal pass As String) As Integer
        On Error Resume Next
        DBValidat.CheckDBField(DBAccess.SetConString(db, pass))
        Return Err.Number
    End Function

    <Fact>
    Public Sub WrongPasswordIsRefusedUntilChanged()
        Dim db As String = NewDatabase()
        Assert.Equal(-2147217843, OpenError(db, "WRONG"))
        Assert.True(DBAccess.ChangePassword(db, "DB_PASSWORD", "abc123"))
        Assert.True(DBValidat.CheckDBField(DBAccess.SetConString(db, "abc123")))
        Assert.Equal(-2147217843, OpenError(db, "DB_PASSWORD"))
    End Sub

    <Fact>
    Public Sub ChangedFieldSizeFailsTheFieldCheck()
        Dim db As String = Path.Combine(Path.GetTempPath, Guid.NewGuid.ToString("N") & ".mdb")
        Dim con As String = DBAccess.SetConString(db, "DB_PASSWORD")
        Dim cn As New ADODB.Connection
        Dim cat As New ADOX.Catalog
        Dim t As New ADOX.Table
        DBAccess.DBCreate(con)
        DBAccess.CR_Employee(con)
        ' An Employer table whose EmprName is 60 wide instead of 70.
        t.Name = "Employer"
        For i As Integer = 0 To 6
            t.Columns.Append(DBAccess.ERDB_FieldName(i), ADOX.DataTypeEnum.adVarWChar, If(i = 4, 60, DBAccess.ERDBFieldLength(i)))
        Next
        cn.ConnectionString = con
        cn.Open()
        cat.ActiveConnection = cn
        cat.Tables.Append(t)
        cn.Close()
        Assert.False(DBValidat.CheckDBField(con))
        Assert.Contains("EmprName", DBValidat.DBInvalidFieldLength)
    End Sub

End Class
