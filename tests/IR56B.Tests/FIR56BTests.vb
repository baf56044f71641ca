Imports IR56B

' The employee records screen (J7) on a new database, as the user drives it: create, fill the four
' pages (a start date before the year refused first), save and show again, and a page check that
' refuses the save; its name search (J8).
Public Class FIR56BTests
    Inherits FormTest

    Private Function NewForm() As fIR56B
        Dim db As String = Path.Combine(Path.GetTempPath, Guid.NewGuid.ToString("N") & ".mdb")
        IR56B.My.Settings.ir56bConnectionString = DBAccess.SetConString(db, "DB_PASSWORD")
        IR56B.My.Settings.RYear = "2024"
        DBAccess.DBCreate(IR56B.My.Settings.ir56bConnectionString)
        DBAccess.CR_Employee(IR56B.My.Settings.ir56bConnectionString)
        DBAccess.Add_HeaderRecord_Employee(IR56B.My.Settings.ir56bConnectionString)
        Closer.Start()
        Return Reopen(Nothing)
    End Function

    ' Shows the screen (again) on the database; an empty table's NoRecordMessage is skipped.
    Private Shared Function Reopen(ByVal old As fIR56B) As fIR56B
        If old IsNot Nothing Then old.Close()
        Dim fm As New fIR56B
        fm.Show()
        fm.TShow.Enabled = False
        Return fm
    End Function

    <Fact>
    Public Sub CreatedRecordIsSavedAndShownAgain()
        Dim fm As fIR56B = NewForm()
        fm.BtnCreNew.PerformClick()
        Type(fm.SurnameTextBox, "CHAN", fm.FirstNameTextBox, "TAI MAN", fm.HKIDTextBox, "A123456", fm.ChkDigitTextBox, "3", _
             fm.SexTextBox, "M", fm.MStatusTextBox, "1", fm.RAddress1TextBox, "1 MAIN ST", fm.RAreaCodeTextBox, "H", fm.CapacityTextBox, "CLERK")
        ' A page's boxes are bound once the page is shown, as for the user.
        fm.TabControl1.SelectedIndex = 1
        Assert.Equal("Period of employment for the year from 01 April 2023 to 31 March 2024", fm.EDay1Label.Text)
        Assert.Equal("Particulars of Income accruing for the year from 01 April 2023 to 31 March 2024", fm.Label6.Text)
        Type(fm.EDay1TextBox, "1", fm.EMonth1TextBox, "3", fm.EYear1TextBox, "2023", fm.EDay2TextBox, "31", fm.EMonth2TextBox, "3", _
             fm.EYear2TextBox, "2024", fm.AIncomeTextBox, "120,000", fm.BIncomeTextBox, "5,000")
        fm.TabControl1.SelectedIndex = 2
        Type(fm.QFlagTextBox, "0")
        fm.TabControl1.SelectedIndex = 3
        Type(fm.OSeaFlagTextBox, "0")
        fm.BtnUpdate.PerformClick()
        Assert.Equal("開始日期不可早於2023年4月1日。", Shown)
        Shown = ""
        Type(fm.EMonth1TextBox, "4")
        fm.BtnUpdate.PerformClick()
        Assert.Equal("", Shown)
        Assert.False(fm.BtnUpdate.Enabled)
        fm = Reopen(fm)
        Assert.Equal("CHAN", fm.SurnameTextBox.Text)
        Assert.True(fm.RBtnOStatus.Checked)
        fm.TabControl1.SelectedIndex = 1
        Assert.Equal("04", fm.EMonth1TextBox.Text)
        Assert.Equal("125,000", fm.TotalTextBox.Text)
        fm.Close()
    End Sub

    <Fact>
    Public Sub SaveWithoutSurnameIsRefusedWithItsMessage()
        Dim fm As fIR56B = NewForm()
        fm.BtnCreNew.PerformClick()
        fm.BtnUpdate.PerformClick()
        Assert.Equal("請輸入姓氏。", Shown)
        Assert.True(fm.BtnUpdate.Enabled)
        Assert.Equal(0, fm.EmployeeTableAdapter.Fill(New ir56bDS.EmployeeDataTable))
        fm.Close()
    End Sub

    <Fact>
    Public Sub NameSearchGroupsByInitialAndMovesToThePickedName()
        Dim db As String = NewDatabase({"1", "O", "1", "WONG", "ANN", "1"}, {"2", "O", "2", "CHEUNG", "KA", "1"}, {"3", "O", "3", "CHAN", "TAI", "1"}, _
                                           {"4", "O", "4", "-LAM", "PO", "1"})
        Dim fm As fIR56B = IR56B.My.Forms.fIR56B
        fm.Show()
        fm.BtnSearch.PerformClick()
        Dim tv As TreeView = IR56B.My.Forms.fNameSearch.TVNameList
        Assert.Equal(2, tv.Nodes(2).Nodes.Count)
        Assert.Equal("CHAN, TAI", tv.Nodes(2).Nodes(0).Text)
        Assert.Equal("CHEUNG, KA", tv.Nodes(2).Nodes(1).Text)
        Assert.Equal("WONG, ANN", tv.Nodes(22).Nodes(0).Text)
        ' A surname that starts with no letter has no group.
        Assert.Equal(0, tv.Nodes(11).Nodes.Count)
        Assert.Equal("WONG", fm.SurnameTextBox.Text)
        tv.SelectedNode = tv.Nodes(2).Nodes(1)
        Assert.Equal("2", fm.EmployeeBindingSource.Current("EMID"))
        Assert.Equal("CHEUNG", fm.SurnameTextBox.Text)
        IR56B.My.Forms.fNameSearch.Close()
        fm.Close()
        Directory.Delete(db, True)
    End Sub

End Class
