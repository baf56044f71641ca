Imports IR56B
Imports System.Security.Cryptography

' A database as J1 makes it and login opens it, with the employer (file number 12345676) and these
' employees: EMID, EStatus, SheetNo, Surname, FirstName, aIncome; dates and flags as a save wants.
' Returns its folder.
Friend Module TestDB
    Public Function NewDatabase(ByVal ParamArray ees As String()()) As String
        Dim dir As String = Path.Combine(Path.GetTempPath, Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(dir)
        IR56B.My.Settings.strDBCon = DBAccess.SetConString(Path.Combine(dir, "ir56b.mdb"), "DB_PASSWORD")
        IR56B.My.Settings.ir56bConnectionString = IR56B.My.Settings.strDBCon
        IR56B.My.Settings.strBRN = "12345676" : IR56B.My.Settings.RYear = "2024"
        DBAccess.DBCreate(IR56B.My.Settings.strDBCon)
        DBAccess.CR_Employer(IR56B.My.Settings.strDBCon)
        DBAccess.CR_Employee(IR56B.My.Settings.strDBCon)
        DBAccess.Add_HeaderRecord_Employer(IR56B.My.Settings.strDBCon)
        DBAccess.Add_HeaderRecord_Employee(IR56B.My.Settings.strDBCon)
        Dim erTA As New ir56bDSTableAdapters.EmployerTableAdapter
        Dim er As New ir56bDS.EmployerDataTable
        erTA.Fill(er)
        er(0).EmprReturnYear = "2024" : er(0).EmprSession = "A" : er(0).EmprBRN = "12345676"
        er(0).EmprName = "SUNNY" & vbTab & "LTD" : er(0).EmprDesignation = "DIRECTOR" : er(0).EmprSubmissionDate = "01052024"
        erTA.Update(er)
        Dim ee As New ir56bDS.EmployeeDataTable
        For Each r As String() In ees
            Dim row As ir56bDS.EmployeeRow = ee.NewEmployeeRow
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

' The save screen (fSaveDir) of a save for disk (J12), as fIR56B shows it after fFileFormat: the
' return files it builds, the file name it insists on, and the folder it copies them to.
Public Class FSaveDirTests
    Inherits FormTest

    <Fact>
    Public Sub SaveForDiskCopiesTheReturnIntoALowerCaseFolder()
        Dim db As String = NewDatabase({"1", "O", "1", "CHAN", "TAI", "120,000"}, {"2", "O", "2", "LEE", "KA", "255,000"})
        DBAccess.SaveMDB = True
        IR56B.My.Settings.PrintControl = 2
        Dim work As String = mdlDBconv.m_strDBPath
        Dim dest As String = "/tmp/ir56b" & Guid.NewGuid.ToString("N")
        Directory.CreateDirectory(dest)
        Assert.True(DBValidat.Check_Folder_Access(dest, Security.AccessControl.FileSystemRights.WriteData))
        Closer.Start()
        Dim fm As New fSaveDir
        fm.Show()

        ' The checksum row of workTmp2.MDB against the text file and the return database.
        Dim h As Byte() = MD5.Create.ComputeHash(File.ReadAllBytes(work & "workTmp3.ird"))
        Dim md5hex As String = BitConverter.ToString(h).Replace("-", "")
        Dim sum As New DataTable
        Dim cmd As Common.DbCommand = DBAccess.ChkSumCon.CreateCommand
        cmd.CommandText = "SELECT CheckSum.* FROM CheckSum"
        sum.Load(cmd.ExecuteReader)
        Assert.Equal(1, sum.Rows.Count)
        Assert.Equal("12345676.MDB", sum.Rows(0)("FName"))
        Assert.Equal(New FileInfo(work & "workTmp1.MDB").Length.ToString, sum.Rows(0)("FSize"))
        Assert.Equal(md5hex.Substring(0, 8) & " " & md5hex.Substring(8, 20) & " " & md5hex.Substring(28), sum.Rows(0)("FCode"))
        Assert.Equal("2", sum.Rows(0)("TotalRec"))
        Assert.Equal("375000", sum.Rows(0)("TotalIncome"))
        ' The return database holds the cleaned employer row and the employees.
        Dim rtn As New ir56bDSTableAdapters.EmployerTableAdapter
        Dim rtnEE As New ir56bDSTableAdapters.EmployeeTableAdapter
        Dim er As New ir56bDS.EmployerDataTable
        rtn.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & work & "workTmp1.MDB"
        rtnEE.Connection.ConnectionString = rtn.Connection.ConnectionString
        rtn.Fill(er)
        Assert.Equal("SUNNY LTD", er(0).EmprName)
        Assert.Equal(2, rtnEE.Fill(New ir56bDS.EmployeeDataTable))

        ' Another file name is refused; the file number's name in a lower-case folder is taken.
        fm.txtDBpathDBname.Text = dest.Replace("/", "\") & "\12345678.MDB"
        fm.btnOK.PerformClick()
        Assert.Equal("不可改變檔案名稱。請重新輸入12345676.MDB！", Shown)
        Assert.Empty(Directory.GetFiles(dest))
        fm.txtDBpathDBname.Text = dest.Replace("/", "\") & "\12345676.MDB"
        fm.btnOK.PerformClick()
        Assert.Contains("~~LOG~~.LDB", Shown)
        Dim names As New List(Of String)
        For Each f As String In Directory.GetFiles(dest)
            names.Add(Path.GetFileName(f))
        Next
        names.Sort(StringComparer.Ordinal)
        Assert.Equal({"12345676.MDB", "12345676.ldb", "~~log~~.ldb", "~~log~~.mdb"}, names.ToArray)
        ' Mono ignores Close on the form OK left disabled, so the FormClosing cleanup waits for the
        ' program's end (StartupM); done here.
        DBAccess.ChkSumCon.Close()
        DBAccess.EmprTA_Tmp.Connection.Close()
        mdlDBconv.DeleteTmpFile()
        Directory.Delete(dest, True)
        Directory.Delete(db, True)
    End Sub

End Class
