Imports IR56B

' The control list that ends a save for upload or disk (J11, J12): fEmpeReport with PrintControl 2
' right after the save has computed its code, file size and totals.
Public Class ReportTests

    <Fact>
    Public Sub ControlListCarriesWhatTheSaveComputed()
        Dim dir As String = Path.Combine(Path.GetTempPath, Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(dir)
        Dim con As String = DBAccess.SetConString(Path.Combine(dir, "ir56b.mdb"), "DB_PASSWORD")
        IR56B.My.Settings.strDBCon = con
        IR56B.My.Settings.ir56bConnectionString = con
        DBAccess.DBCreate(con)
        DBAccess.CR_Employer(con)
        DBAccess.CR_Employee(con)
        DBAccess.Add_HeaderRecord_Employer(con)
        DBAccess.Add_HeaderRecord_Employee(con)
        Dim erTA As New ir56bDSTableAdapters.EmployerTableAdapter
        Dim er As New ir56bDS.EmployerDataTable
        erTA.Fill(er)
        er(0).EmprReturnYear = "2024" : er(0).EmprSession = "A" : er(0).EmprBRN = "12345676"
        er(0).EmprName = "SUNNY LTD" : er(0).EmprDesignation = "DIRECTOR" : er(0).EmprSubmissionDate = "01052024"
        erTA.Update(er)
        Dim eeTA As New ir56bDSTableAdapters.EmployeeTableAdapter
        Dim ee As New ir56bDS.EmployeeDataTable
        For Each r As String() In {({"1", "O", "1", "CHAN", "120,000"}), ({"2", "O", "2", "LEE", "255,000"})}
            Dim row As ir56bDS.EmployeeRow = ee.NewEmployeeRow
            For i As Integer = 0 To 80
                row(i) = If(i < 4, r(i), "")
            Next
            row.aIncome = r(4)
            ee.Rows.Add(row)
        Next
        eeTA.Update(ee)

        ' What fSubInfo and fFileFormat leave for the save, then the save's own computation.
        DBAccess.strBRNNo = "12345676" : DBAccess.strRTN = "2024" : DBAccess.strSession = "A"
        DBAccess.strBRNName = "SUNNY LTD" : DBAccess.SaveMDB = False
        IR56B.My.Settings.strBRN = "12345676" : IR56B.My.Settings.RYear = "2024"
        DBAccess.CrRtnXML(Path.Combine(dir, "workTmp1.XML"))

        IR56B.My.Settings.PrintControl = 2
        Dim fm As New fEmpeReport
        fm.Show()
        Dim shown As String = fm.ReportViewer1.Text
        fm.Close()
        For Each line As String In {"RptCheckSum: " & DBAccess.strFCode, "RptDBName: 12345676.XML",
                                    "RptDBSize: " & FileLen(Path.Combine(dir, "workTmp1.XML")), "RptBRN: 6A1 - 12345676",
                                    "RptBRNName: SUNNY LTD", "RptIncome: 375,000", "RptDisplay: True", "Rows: 2"}
            Assert.Contains(line & Environment.NewLine, shown)
        Next
        Assert.Equal(15, DBAccess.strFCode.Length)
    End Sub

End Class
