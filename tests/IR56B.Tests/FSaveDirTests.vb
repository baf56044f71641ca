Imports IR56B
Imports System.Security.Cryptography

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

        ' Another file name is refused; the file number's name, typed in lower case, in a lower-case
        ' folder is taken.
        fm.txtDBpathDBname.Text = dest.Replace("/", "\") & "\12345678.MDB"
        fm.btnOK.PerformClick()
        Assert.Equal("不可改變檔案名稱。請重新輸入12345676.MDB！", Shown)
        Assert.Empty(Directory.GetFiles(dest))
        fm.txtDBpathDBname.Text = dest.Replace("/", "\") & "\12345676.mdb"
        fm.btnOK.PerformClick()
        Assert.Contains("~~LOG~~.LDB", Shown)
        Dim names As New List(Of String)
        For Each f As String In Directory.GetFiles(dest)
            names.Add(Path.GetFileName(f))
        Next
        names.Sort(StringComparer.Ordinal)
        Assert.Equal({"12345676.ldb", "12345676.mdb", "~~log~~.ldb", "~~log~~.mdb"}, names.ToArray)
        Assert.Equal(New FileInfo(work & "workTmp1.MDB").Length, New FileInfo(dest & "/12345676.mdb").Length)
        ' Mono ignores Close on the form OK left disabled, so the FormClosing cleanup waits for the
        ' program's end (StartupM); done here.
        DBAccess.ChkSumCon.Close()
        DBAccess.EmprTA_Tmp.Connection.Close()
        mdlDBconv.DeleteTmpFile()
        Directory.Delete(dest, True)
        Directory.Delete(db, True)
    End Sub

End Class
