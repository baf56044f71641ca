Imports IR56B

' A database as J1 makes it and login opens it, with the employer (file number 12345676) and these
' employees: EMID, EStatus, SheetNo, Surname, FirstName, aIncome; dates and flags as a save wants.
' Returns its folder.
Friend Module TestDB
    Public Function NewDatabase(ByVal ParamArray ees As String()()) As String
        ' A fresh folder per call, named by a GUID, gives each test its own database file and lets
        ' it delete the folder afterwards.
        Dim dir As String = Path.Combine(Path.GetTempPath, Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(dir)
        IR56B.My.Settings.strDBCon = DBAccess.SetConString(Path.Combine(dir, "ir56b.mdb"), "DB_PASSWORD")
        ' Both settings hold the same string, which is what a successful login leaves behind.
        IR56B.My.Settings.ir56bConnectionString = IR56B.My.Settings.strDBCon
        IR56B.My.Settings.strBRN = "12345676" : IR56B.My.Settings.RYear = "2024"
        ' The file is created before its tables, and the tables before their header records.
        DBAccess.DBCreate(IR56B.My.Settings.strDBCon)
        DBAccess.CR_Employer(IR56B.My.Settings.strDBCon)
        DBAccess.CR_Employee(IR56B.My.Settings.strDBCon)
        DBAccess.Add_HeaderRecord_Employer(IR56B.My.Settings.strDBCon)
        DBAccess.Add_HeaderRecord_Employee(IR56B.My.Settings.strDBCon)
        Dim erTA As New ir56bDSTableAdapters.EmployerTableAdapter
        Dim er As New ir56bDS.EmployerDataTable
        erTA.Fill(er)
        ' er(0) is the first row Fill returns, which the employer header record added above
        ' supplies.
        er(0).EmprReturnYear = "2024" : er(0).EmprSession = "A" : er(0).EmprBRN = "12345676"
        er(0).EmprName = "SUNNY" & vbTab & "LTD" : er(0).EmprDesignation = "DIRECTOR" : er(0).EmprSubmissionDate = "01052024"
        erTA.Update(er)
        Dim ee As New ir56bDS.EmployeeDataTable
        For Each r As String() In ees
            Dim row As ir56bDS.EmployeeRow = ee.NewEmployeeRow
            ' Columns 0 to 80 are set to empty strings except the first five, which come from the
            ' array. For {"2","O","2","LEE","KA","255,000"}, row(3) is "LEE", while r(5) skips
            ' this loop and goes to aIncome below.
            For i As Integer = 0 To 80
                row(i) = If(i < 5, r(i), "")
            Next
            row.EDay1 = "1" : row.EMonth1 = "4" : row.EYear1 = "2023" : row.EDay2 = "31" : row.EMonth2 = "3" : row.EYear2 = "2024"
            row.aIncome = r(5) : row.QFlag = "0" : row.OSeaFlag = "0"
            ee.Rows.Add(row)
        Next
        Dim eeTA As New ir56bDSTableAdapters.EmployeeTableAdapter
        eeTA.Update(ee)
        Return dir
    End Function
End Module
