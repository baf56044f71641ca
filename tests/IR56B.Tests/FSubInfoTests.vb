Imports IR56B

' The employer screen (J6) on a new database, as the user drives it: Continue refuses a file
' number with a wrong check digit, then saves the employer details and closes the screen.
Public Class FSubInfoTests
    Inherits FormTest

    <Fact>
    Public Sub ContinueRefusesAWrongCheckDigitThenSavesTheEmployer()
        Dim con As String = DBAccess.SetConString(Path.Combine(Path.GetTempPath, Guid.NewGuid.ToString("N") & ".mdb"), "DB_PASSWORD")
        IR56B.My.Settings.strDBCon = con
        IR56B.My.Settings.ir56bConnectionString = con
        DBAccess.DBCreate(con)
        DBAccess.CR_Employer(con)
        DBAccess.CR_Employee(con)
        DBAccess.Add_HeaderRecord_Employer(con)
        DBAccess.Add_HeaderRecord_Employee(con)
        Closer.Start()
        ' Closing the screen before Continue completes would end the program (FormClosed).
        Dim fm As New fSubInfo
        fm.Show()
        Type(fm.ReturnYearTextBox, "2024", fm.SessionTextBox, "A", fm.BRNTextBox, "12345677", fm.NameTextBox, "SUNNY LTD", _
             fm.SubmissionDateTextBox, "01052024", fm.DesignationTextBox, "DIRECTOR")
        fm.btnContinue.PerformClick()
        Assert.Equal("'12345677' 不是正確的檔案號碼，請重新輸入。", Shown)
        Assert.False(fm.IsDisposed)
        Type(fm.BRNTextBox, "12345676")
        fm.btnContinue.PerformClick()
        Assert.True(fm.IsDisposed)
        Dim er As New ir56bDS.EmployerDataTable
        Dim ta As New ir56bDSTableAdapters.EmployerTableAdapter
        ta.Fill(er)
        Assert.Equal(1, er.Count)
        Assert.Equal({DBValidat.ProgramVersion, "2024", "A", "12345676", "SUNNY LTD", "DIRECTOR", "01052024"}, er(0).ItemArray)
        Assert.Equal("2024", IR56B.My.Settings.RYear)
    End Sub

End Class
