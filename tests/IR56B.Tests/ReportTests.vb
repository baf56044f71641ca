Imports IR56B

' fEmpeReport: one employee's form (J9, PrintControl 0), and the control list that ends a save for
' upload or disk (J11, J12, PrintControl 2) right after the save has computed its code, file size and totals.
Public Class ReportTests

    <Fact>
    Public Sub OneEmployeesFormShowsTheChosenRowAlone()
        Dim dir As String = NewDatabase({"1", "O", "1", "CHAN", "TAI", "120,000"}, {"2", "O", "2", "LEE", "KA", "255,000"})
        IR56B.My.Settings.EMIDSelect = "2"
        IR56B.My.Settings.PrintControl = 0
        Dim fm As New fEmpeReport
        fm.Show()
        Dim shown As String = fm.ReportViewer1.Text
        fm.Close()
        Assert.Contains("Surname: LEE" & Environment.NewLine, shown)
        Assert.DoesNotContain("CHAN", shown)
        Assert.Contains("Rows: 1" & Environment.NewLine, shown)
        Directory.Delete(dir, True)
    End Sub

    <Fact>
    Public Sub ControlListCarriesWhatTheSaveComputed()
        Dim dir As String = NewDatabase({"1", "O", "1", "CHAN", "TAI", "120,000"}, {"2", "O", "2", "LEE", "KA", "255,000"})

        ' What fSubInfo and fFileFormat leave for the save, then the save's own computation.
        DBAccess.strBRNNo = "12345676" : DBAccess.strRTN = "2024" : DBAccess.strSession = "A"
        DBAccess.strBRNName = "SUNNY LTD" : DBAccess.SaveMDB = False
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
