Imports IR56B

' The conversion (J5) of an older database that opens without a password, as StartupM runs it:
' ConvertDB builds 2008a.ird beside ir56b.mdb, RenameFile swaps the two, and the program opens
' the new ir56b.mdb with the built-in password. ConvertDB runs once per process (module state).
Public Class ConvertTests

    <Fact>
    Public Sub OlderDatabaseIsCopiedIntoANewOneBehindTheBuiltInPassword()
        Dim dir As String = Path.Combine(Path.GetTempPath, Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(dir)
        Dim con As String = DBAccess.SetConString(dir & "\ir56b.mdb", "")
        DBAccess.DBCreate(con)
        DBAccess.CR_Employer(con)
        DBAccess.CR_Employee(con)
        DBAccess.Add_HeaderRecord_Employer(con)
        DBAccess.Add_HeaderRecord_Employee(con)
        Dim erTA As New ir56bDSTableAdapters.EmployerTableAdapter
        Dim er As New ir56bDS.EmployerDataTable
        erTA.Connection.ConnectionString = con
        erTA.Fill(er)
        er(0).EmprVersion = "3.9c" : er(0).EmprBRN = "12345676" : er(0).EmprName = "SUNNY LTD"
        erTA.Update(er)
        Dim eeTA As New ir56bDSTableAdapters.EmployeeTableAdapter
        Dim ee As New ir56bDS.EmployeeDataTable
        eeTA.Connection.ConnectionString = con
        For Each r As String() In {({"1", "O", "1", "LEE"}), ({"2", "O", "2", "CHAN"})}
            Dim row As ir56bDS.EmployeeRow = ee.NewEmployeeRow
            For i As Integer = 0 To 80
                row(i) = If(i < 4, r(i), "")
            Next
            ee.Rows.Add(row)
        Next
        eeTA.Update(ee)

        IR56B.My.Settings.strPass = ""
        Assert.Equal(1, mdlDBconv.ConvertDB(dir & "\"))
        Assert.True(File.Exists(Path.Combine(dir, "2008a.ird")))
        mdlDBconv.RenameFile(dir & "\")
        IR56B.My.Settings.strPass = "DB_PASSWORD"

        erTA.Connection.ConnectionString = DBAccess.SetConString(dir & "\ir56b.mdb", "")
        Assert.ThrowsAny(Of Exception)(Sub() erTA.Fill(er))
        con = DBAccess.SetConString(dir & "\ir56b.mdb", IR56B.My.Settings.strPass)
        erTA.Connection.ConnectionString = con
        erTA.Fill(er)
        Assert.Equal({DBValidat.ProgramVersion, "", "", "12345676", "SUNNY LTD", "", ""}, er(0).ItemArray)
        ' The adapter leaves the header row out; a plain query shows every row.
        Dim cmd As IDbCommand = eeTA.Connection.CreateCommand
        Dim names As New List(Of String)
        cmd.CommandText = "SELECT EMID, EStatus, Surname FROM Employee ORDER BY Surname"
        eeTA.Connection.ConnectionString = con
        eeTA.Connection.Open()
        Dim rd As IDataReader = cmd.ExecuteReader
        While rd.Read
            names.Add(rd(0) & " " & rd(1) & " " & rd(2))
        End While
        eeTA.Connection.Close()
        Assert.Equal({" H ", "000002 O CHAN", "000003 O LEE"}, names)
        ' The old database is kept as 2008a.ird, still without a password.
        erTA.Connection.ConnectionString = DBAccess.SetConString(dir & "\2008a.ird", "")
        erTA.Fill(er)
        Assert.Equal("3.9c", er(0).EmprVersion)
    End Sub

End Class
