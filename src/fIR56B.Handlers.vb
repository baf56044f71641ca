Partial Public Class fIR56B
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each character must be a comma, period, hyphen or space, or pass Check_Eng_Char. The first
    ''' bad character clears the whole field and keeps focus here.
    ''' </summary>
    Private Sub FirstNameTextBox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirstNameTextBox.LostFocus
        Dim ValidChar As String = ",.- "
        Dim istr As Integer

        '  Sets Firstname entry constraint.
        If Not FirstNameTextBox.Text = "" Then
            With FirstNameTextBox
                For istr = 0 To .Text.ToString.Length - 1
                    ' InStr returns 0 when the character is not found and a 1-based position
                    ' otherwise, so "> 0" means it is in ValidChar.
                    If Not (InStr(ValidChar, .Text.ToString.Chars(istr)) > 0 Or Check_Eng_Char(.Text.ToString.Chars(istr))) Then
                        Beep()
                        .Text = ""
                        .Focus()
                        Exit For
                    End If
                Next
            End With
        End If
    End Sub

    Private Sub FirstNameTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirstNameTextBox.TextChanged, SurnameTextBox.TextChanged
        ' The status bar shows "Surname, First" and keeps the comma when only one part is filled,
        ' e.g. "Chan, ". It is cleared only when both names are empty.
        If Not SurnameTextBox.Text = "" Or Not FirstNameTextBox.Text = "" Then
            ToolSEmpe.Text = SurnameTextBox.Text + ", " + FirstNameTextBox.Text
        Else : ToolSEmpe.Text = ""
        End If
    End Sub

    Private Sub HKIDTextBox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HKIDTextBox.LostFocus
        ' Focus() and the tab switch below can raise LostFocus again while this handler runs. The
        ' flag makes those nested calls return at once instead of showing the message again.
        If HKIDTextBoxChecking Then Return
        If Not PageChecking Then
            ' The error is raised only once focus has really left the box.
            If Not CheckHKID(HKIDTextBox.Text) And Not HKIDTextBox.Focused Then
                HKIDTextBoxChecking = True
                ' The message appears only when leaving from the first tab. From other tabs, focus
                ' and the first tab are restored without a message.
                If TabControl1.SelectedIndex = 0 Then
                    Errbox(InvalidHKID)
                End If
                HKIDTextBox.Focus()
                TabControl1.SelectedIndex = 0
            End If
            ' Cleared only after Focus and the tab change, so the events they raise have already
            ' been ignored.
            HKIDTextBoxChecking = False
        End If
    End Sub

    Private Sub SexTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SexTextBox.KeyPress
        If Check_Sex_Char(e.KeyChar) Then
            'Checks validation of key pressed
            SexTextBox.Update()
        Else
            Beep()
            ' Setting KeyChar to Chr(0) discards the keystroke so it never reaches the box.
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub SexTextBox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SexTextBox.LostFocus
        If Not Check_Sex_Str(SexTextBox.Text.ToString) Then
            SexTextBox.Focus()
        End If
    End Sub

    Private Sub MStatusTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MStatusTextBox.KeyPress
        If Check_Int1_Char(e.KeyChar) Then
            'Checks validation of key pressed
            MStatusTextBox.Update()
        Else
            Beep()
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub MStatusTextBox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MStatusTextBox.LostFocus
        ' An invalid marital status is cleared rather than kept, and focus stays in the box.
        If Not Check_Int1_Str(MStatusTextBox.Text) Then
            MStatusTextBox.Text = ""
            MStatusTextBox.Focus()
        End If
    End Sub

    Private Sub MStatusTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MStatusTextBox.TextChanged
        If Not MStatusTextBox.Text = "" Then
            ' Only the first character is tested; ChkMarried then gets the whole text.
            If Check_Int1_Char(MStatusTextBox.Text.Chars(0)) Then
                ChkMarried(MStatusTextBox.Text)
            End If
        End If
    End Sub

    Private Sub SpouseHKIDTextBox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpouseHKIDTextBox.LostFocus
        If Not CheckHKID(SpouseHKIDTextBox.Text) Then
            SpouseHKIDTextBox.Focus()
        End If
    End Sub


    Private Sub EmployeeBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EmployeeBindingSource.PositionChanged
        ' Position is -1 when no row is current. That case and create mode both fall through to
        ' the defaults below: status "O" and empty flags.
        If EmployeeBindingSource.Position > -1 Then
            SetupDataView()
            If Not CreateMode Then
                CurStatus = Ir56bDS.Employee.Rows(EmployeeBindingSource.Position).Item("EStatus")
                SetStatus(CurStatus)
                ChkMarried(Ir56bDS.Employee.Rows(EmployeeBindingSource.Position).Item("MStatus"))
                ChkResidence(Ir56bDS.Employee.Rows(EmployeeBindingSource.Position).Item("QFlag"))
                ChkOSeaFlag(Ir56bDS.Employee.Rows(EmployeeBindingSource.Position).Item("OSeaFlag"))
                SumTotalIncome()
                ' Skips the defaults so a loaded row keeps its own status and flags.
                Exit Sub
            End If
        End If
        CurStatus = "O"
        SetStatus(CurStatus)
        ChkMarried("")
        ChkResidence("")
        ChkOSeaFlag("")
    End Sub

    Private Sub FileNoTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FileNoTextBox.KeyPress
        If Not Check_FileNumber_Char(e.KeyChar) Then e.KeyChar = Chr(0)
    End Sub

    Private Sub OSeaFlagTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OSeaFlagTextBox.KeyPress
        If Check_Int0_Char(e.KeyChar) Then
            OSeaFlagTextBox.Update()
        Else
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub OSeaFlagTextBox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OSeaFlagTextBox.LostFocus
        ' Gated on the first character, like the TextChanged handler below, so ChkOSeaFlag runs
        ' both while typing and on leaving.
        If Not OSeaFlagTextBox.Text = "" Then
            If Check_Int0_Char(OSeaFlagTextBox.Text.Chars(0)) Then
                ChkOSeaFlag(OSeaFlagTextBox.Text)
            End If
        End If
    End Sub

    Private Sub OSeaFlagTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OSeaFlagTextBox.TextChanged
        If Not OSeaFlagTextBox.Text = "" Then
            If Check_Int0_Char(OSeaFlagTextBox.Text.Chars(0)) Then
                ChkOSeaFlag(OSeaFlagTextBox.Text)
            End If
        End If
    End Sub

    Private Sub QFlagTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QFlagTextBox.KeyPress
        If Check_Int0_Char(e.KeyChar) Then
            QFlagTextBox.Update()
        Else
            Errbox(InvalidRes)
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub QFlagTextBox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QFlagTextBox.LostFocus
        If Not QFlagTextBox.Text = "" Then
            If Check_Int0_Char(QFlagTextBox.Text.Chars(0)) Then
                ChkResidence(QFlagTextBox.Text)
            End If
        End If
    End Sub

    Private Sub QFlagTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles QFlagTextBox.TextChanged
        If Not QFlagTextBox.Text = "" Then
            If Check_Int0_Char(QFlagTextBox.Text.Chars(0)) Then
                ChkResidence(QFlagTextBox.Text)
            End If
        End If
    End Sub

    Private Sub RAreaCodeTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RAreaCodeTextBox.KeyPress
        If CheckArea(e.KeyChar) Then
            'Checks validation of key pressed
            RAreaCodeTextBox.Update()
        Else
            Beep()
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub RAreaCodeTextBox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RAreaCodeTextBox.LostFocus
        Dim areaCode As String = RAreaCodeTextBox.Text.ToString
        If Not areaCode = "" Then
            ' Text loaded by data binding does not pass through KeyPress, so the first character
            ' is checked again on leaving.
            If Not CheckArea(areaCode.Chars(0)) Then
                RAreaCodeTextBox.Text = ""
                RAreaCodeTextBox.Focus()
            End If
        End If
    End Sub

    Private Sub SheetNoTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SheetNoTextBox.KeyPress
        If Not Check_Int_Char(e.KeyChar) Then e.KeyChar = Chr(0)
    End Sub

    Private Sub BtnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdate.Click
        ' The four page checks run only for the "O" status. Any failing page aborts the save
        ' before anything is written.
        If RBtnOStatus.Checked Then
            If Not CheckPage1() Then Return
            If Not CheckPage2() Then Return
            If Not CheckPage3() Then Return
            If Not CheckPage4() Then Return
        End If
        TabControl1.SelectedIndex = 0
        EmpeRow.Row("EStatus") = CurStatus
        ' A new record takes the counter as its EMID, then the counter advances. For example,
        ' RecordCount 12 gives EMID "12" and leaves 13 for the next record.
        If CreateMode Then
            EmpeRow.Row("EMID") = RecordCount.ToString
            RecordCount += 1
        End If
        ' Validate and EndEdit push pending control edits into the row first. Otherwise Update
        ' would not write the last typed value.
        Validate()
        EmployeeBindingSource.EndEdit()
        EmployeeTableAdapter.Update(Me.Ir56bDS.Employee)
        SetConditionMode("Search")
        ' Counts saves since the last resequencing. Print-all and save-to-file run fProcess only
        ' when this is above 0.
        EditRec += 1
        DBAccess.OldRecExist = False
    End Sub

    Private Sub BtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelete.Click
        If ConfirmBox(DeletedRec) Then
            Validate()
            EmployeeBindingSource.EndEdit()
            ' Delete only marks the row; Update sends it to the database. A negative Position
            ' afterwards means the table is empty, so a new record is started.
            Ir56bDS.Employee.Rows(EmployeeBindingSource.Position).Delete()
            EmployeeTableAdapter.Update(Me.Ir56bDS.Employee)
            SetConditionMode("Search")
            If EmployeeBindingSource.Position < 0 Then
                InfoBox(NoRecordMessage)
                Me.BtnCreNew.PerformClick()
            End If
        End If
    End Sub

    Private Sub BtnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSearch.Click
        fNameSearch.Show()
    End Sub

    Private Sub TabControl1_Deselected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Deselected
        If Not PageChecking Then
            ' Remembers the page being left so Selecting knows which page to check. It is not
            ' updated while PageChecking is set.
            PreTab = TabControl1.SelectedIndex
        End If
    End Sub

    Private Sub TabControl1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TabControl1.KeyUp
        If e.KeyCode = Keys.PageUp Or e.KeyCode = Keys.PageDown Then
            ' The page changes only when the current page passes its check.
            If CheckCurrentPage(TabControl1.SelectedIndex) Then
                ' Both keys wrap around the four tabs: forward from 3 goes to 0, back from 0 goes to 3.
                If e.KeyCode = Keys.PageDown Then
                    If TabControl1.SelectedIndex = 3 Then
                        TabControl1.SelectedTab = TabControl1.TabPages(0)
                    Else
                        TabControl1.SelectedIndex = TabControl1.SelectedIndex + 1
                    End If
                ElseIf e.KeyCode = Keys.PageUp Then
                    If TabControl1.SelectedIndex = 0 Then
                        TabControl1.SelectedTab = TabControl1.TabPages(3)
                    Else
                        TabControl1.SelectedIndex = TabControl1.SelectedIndex - 1
                    End If
                End If
                ' Totals are recomputed whenever the second tab is reached by paging.
                If TabControl1.SelectedIndex = 1 Then SumTotalIncome()
            End If
        End If
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' CalIncome limits this to one calculation until the flag is cleared again.
        If Not CalIncome Then
            SumTotalIncome()
            CalIncome = True
        End If
    End Sub

    Private Sub TabControl1_Selecting(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles TabControl1.Selecting

        If Not PageChecking Then

            ' The page in PreTab, the one being left, is checked before the new tab is shown.
            If PreTab = 0 Then
                If Not CheckPage1() Then e.Cancel = True
            ElseIf PreTab = 1 Then
                If Not CheckPage2() Then e.Cancel = True
            ElseIf PreTab = 2 Then
                If Not CheckPage3() Then e.Cancel = True
            ElseIf PreTab = 3 Then
                If Not CheckPage4() Then e.Cancel = True
            End If
        End If
    End Sub

    Private Sub ChineseNameTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ChineseNameTextBox.KeyPress
        ' Backspace (Chr 8) is always allowed. Any other character from 1 to 127 is rejected, so
        ' only non-ASCII characters can be typed.
        If e.KeyChar <> Chr(8) Then
            If (e.KeyChar > Chr(0)) And (e.KeyChar < Chr(128)) Then
                Beep()
                e.KeyChar = Chr(0)
            Else
                ' The limit is twice MaxLength, counted in StrLen's units.
                If StrLen(ChineseNameTextBox.Text, 0, False) > (ChineseNameTextBox.MaxLength * 2) Then
                    Beep()
                    e.KeyChar = Chr(0)
                End If
            End If
        End If
    End Sub

    Private Sub ChineseNameTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChineseNameTextBox.LostFocus
        Dim ren As Integer
        If StrLen(ChineseNameTextBox.Text, ren, True) > (ChineseNameTextBox.MaxLength * 2) Then
            If CreateMode Then
                ChineseNameTextBox.Text = ""
            Else
                ' In edit mode, text over the limit is replaced by the value stored in the dataset
                ' row.
                ChineseNameTextBox.Text = Ir56bDS.Employee.Rows(EmployeeBindingSource.Position).Item("ChineseName")
            End If
            Beep()
        End If
    End Sub

    Private Sub ChineseNameTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChineseNameTextBox.TextChanged
        If StrLen(ChineseNameTextBox.Text, 0, True) > (ChineseNameTextBox.MaxLength * 2) Then
            ' ChineseName holds the last accepted text, and an over-limit change reverts to it. In
            ' edit mode it is first seeded from the stored row. Assigning Text here raises
            ' TextChanged again.
            If ChineseName = "" Then
                If Not CreateMode Then ChineseName = Ir56bDS.Employee.Rows(EmployeeBindingSource.Position).Item("ChineseName")
            End If
            ChineseNameTextBox.Text = ChineseName
            Beep()
        Else
            ChineseName = ChineseNameTextBox.Text
        End If
    End Sub


    Private Sub BTNPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNPrint.Click
        Me.Enabled = False
        Me.Cursor = Cursors.WaitCursor

        ' The report form reads the chosen EMID and PrintControl from settings. PrintControl is 0
        ' for one employee, 1 for all and 2 for the save file.
        My.Settings.EMIDSelect = Ir56bDS.Employee.Rows(EmployeeBindingSource.Position).Item("EMID").ToString
        My.Settings.PrintControl = 0
        fEmpeReport.ShowDialog()

        Me.Cursor = Cursors.Default
        Me.Enabled = True
    End Sub

    Private Sub BtnPrtAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrtAll.Click
        Me.Enabled = False
        Me.Cursor = Cursors.WaitCursor

        My.Settings.PrintControl = 1
        'Update sequence data befor printing
        If EditRec > 0 Then             'The case when use delete NO employee record, the data sequence do not need update
            ' Resequences, then reloads the table so the report sees the new order.
            fProcess.ShowDialog()
            EditRec = 0
            Ir56bDS.Employee.Clear()
            EmployeeTableAdapter.Fill(Ir56bDS.Employee)
        End If
        fEmpeReport.ShowDialog()
        Me.Cursor = Cursors.Default
        Me.Enabled = True
    End Sub

    Private Sub BtnSaveFloppy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveFloppy.Click
        Dim ShowMsg As String, Title As String = "儲存以作提交"
        If ConfirmBox(SaveConfirm) Then
            'first, check whether there is any old record not up to date
            If OldRecExist Then
                Errbox(OldRecMsg & vbLf & "(" & OldRecName & ")")
                Exit Sub
            End If
            'Then ensure all data is correct
            Me.Enabled = False
            Me.Cursor = Cursors.WaitCursor

            'sorting order
            If EditRec > 0 Then
                fProcess.ShowDialog()
                EditRec = 0
                Ir56bDS.Employee.Clear()
                EmployeeTableAdapter.Fill(Ir56bDS.Employee)
                If OldRecExist Then
                    Errbox(OldRecMsg & vbLf & "(" & OldRecName & ")")
                    Me.Cursor = Cursors.Default
                    Me.Enabled = True
                    Exit Sub
                End If
            End If
            'Finally write into the file
            My.Settings.PrintControl = 2
            fFileFormat.ShowDialog()
            If SaveMDB Then
                ' For example, strSession "12" and strBRNNo "345" give "6121 - 345". It replaces
                ' the ERNNO marker in PopUpMsg.
                Dim ERNNO As String = "6" & strSession & "1" & " - " & strBRNNo
                ShowMsg = Replace(Replace(Replace(PopUpMsg, "ERNNAME", strBRNName), "ERNNO", ERNNO), "RTNYR", strRTN)
                MsgBox(ShowMsg, MsgBoxStyle.OkOnly, Title)
            End If
            ' The save directory dialog is shown whether or not SaveMDB is set.
            fSaveDir.ShowDialog()
            Me.Cursor = Cursors.Default
            Me.Enabled = True
        End If
    End Sub

    Private Sub RBtnAStatus_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBtnAStatus.CheckedChanged
        If EmployeeBindingSource.Position > -1 Then
            ' Acts only when the status actually changes to "A". It then opens the sheet number
            ' field for entry.
            If RBtnAStatus.Checked And CurStatus <> "A" Then
                CurStatus = "A"
                SheetNoTextBox.Enabled = True
                SheetNoTextBox.BackColor = Color.White
                SetUpdate(True)
            End If
        End If
    End Sub

    Private Sub fIR56B_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If CheckedLargeFont Then
            Dim orgWidth As Integer = Me.Size.Width
            Dim orgHeight As Integer = Me.Size.Height
            Me.Font = New System.Drawing.Font(Me.Font.FontFamily, 12, System.Drawing.FontStyle.Bold)
            Dim intX As Integer = WinLocationX(orgWidth, Me.Size.Width, Me.Location.X)
            Dim intY As Integer = WinLocationX(orgHeight, Me.Size.Height, Me.Location.Y)
            Me.Location = New Drawing.Point(intX, intY)
        End If
        ' The placeholder years become the previous and current RYear, as in fEmpeReport.
        For Each YearLabel As Label In New Label() {EDay1Label, Label6}
            YearLabel.Text = Replace(Replace(YearLabel.Text, "1010", Val(My.Settings.RYear) - 1), "1011", My.Settings.RYear)
        Next
        ' The arrays are built before Fill, which moves the position and so runs SumTotalIncome.
        Page1Ctrl = New TextBox() {SurnameTextBox, FirstNameTextBox, ChineseNameTextBox, HKIDTextBox, ChkDigitTextBox, _
            PassportTextBox, SexTextBox, MStatusTextBox, SpouseNameTextBox, SpouseHKIDTextBox, SpouseChkDigitTextBox, _
            SpousePassportTextBox, RAddress1TextBox, RAddress2TextBox, RAreaCodeTextBox, CAddressTextBox, CapacityTextBox, _
            PEmployerTextBox, SheetNoTextBox}
        IntCtrl = New TextBox() {EDay1TextBox, EMonth1TextBox, EYear1TextBox, EDay2TextBox, EMonth2TextBox, EYear2TextBox}
        PeriodCtrl = New TextBox() {APeriodTextBox, BPeriodTextBox, CPeriodTextBox, DPeriodTextBox, EPeriodTextBox, _
            FPeriodTextBox, GPeriodTextBox, HPeriodTextBox, IPeriodTextBox, JPeriodTextBox, KPeriod1TextBox, _
            KPeriod2TextBox, KPeriod3TextBox, LPeriodTextBox, Q1PeriodTextBox, Q2PeriodTextBox}
        IncomeCtrl = New TextBox() {AIncomeTextBox, BIncomeTextBox, CIncomeTextBox, DIncomeTextBox, EIncomeTextBox, _
            FIncomeTextBox, GIncomeTextBox, HIncomeTextBox, IIncomeTextBox, JIncomeTextBox, KIncome1TextBox, _
            KIncome2TextBox, KIncome3TextBox, LIncomeTextBox}
        Page2Ctrl = New TextBox() {EDay1TextBox, EMonth1TextBox, EYear1TextBox, EDay2TextBox, EMonth2TextBox, EYear2TextBox, _
            APeriodTextBox, BPeriodTextBox, CPeriodTextBox, DPeriodTextBox, EPeriodTextBox, FPeriodTextBox, GPeriodTextBox, _
            HPeriodTextBox, IPeriodTextBox, JPeriodTextBox, KNature1TextBox, KPeriod1TextBox, KNature2TextBox, _
            KPeriod2TextBox, KNature3TextBox, KPeriod3TextBox, LPeriodTextBox, AIncomeTextBox, BIncomeTextBox, _
            CIncomeTextBox, DIncomeTextBox, EIncomeTextBox, FIncomeTextBox, GIncomeTextBox, HIncomeTextBox, _
            IIncomeTextBox, JIncomeTextBox, KIncome1TextBox, KIncome2TextBox, KIncome3TextBox, LIncomeTextBox}
        RentCtrl = New TextBox() {Q1Rent1TextBox, Q1Rent2TextBox, Q1Rent3TextBox, Q1Rent4TextBox, _
            Q2Rent1TextBox, Q2Rent2TextBox, Q2Rent3TextBox, Q2Rent4TextBox}
        Page3Ctrl = New TextBox() {QFlagTextBox, Q1Address1TextBox, Q1Address2TextBox, Q1NatureTextBox, Q1PeriodTextBox, _
            Q1Rent1TextBox, Q1Rent2TextBox, Q1Rent3TextBox, Q1Rent4TextBox, Q2Address1TextBox, Q2Address2TextBox, _
            Q2NatureTextBox, Q2PeriodTextBox, Q2Rent1TextBox, Q2Rent2TextBox, Q2Rent3TextBox, Q2Rent4TextBox}
        Page4Ctrl = New TextBox() {OSeaFlagTextBox, OSeaAmountTextBox, OSeaNameTextBox, OSeaAddressTextBox, RemarkTextBox}
        ' The HKID boxes in pairs: number, then its check digit.
        HKIDCtrl = New TextBox() {HKIDTextBox, ChkDigitTextBox, SpouseHKIDTextBox, SpouseChkDigitTextBox}

        For Each Page As TextBox() In New TextBox()() {Page1Ctrl, Page2Ctrl, Page3Ctrl, Page4Ctrl}
            For Each Ctrl As TextBox In Page
                AddHandler Ctrl.TextChanged, AddressOf PageCtrl_TextChanged
            Next
        Next
        ' The date boxes take digits only, as the sheet number does.
        For Each Ctrl As TextBox In IntCtrl
            AddHandler Ctrl.KeyPress, AddressOf SheetNoTextBox_KeyPress
        Next
        For Each Ctrl As TextBox In PeriodCtrl
            AddHandler Ctrl.KeyPress, AddressOf PeriodCtrl_KeyPress
        Next
        For Each Amounts As TextBox() In New TextBox()() {IncomeCtrl, RentCtrl}
            For Each Ctrl As TextBox In Amounts
                AddHandler Ctrl.KeyPress, AddressOf AmountCtrl_KeyPress
                AddHandler Ctrl.LostFocus, AddressOf AmountCtrl_LostFocus
            Next
        Next

        EmployeeTableAdapter.Fill(Ir56bDS.Employee)
        ' New records take EMIDs counted on from the number of rows loaded.
        RecordCount = Ir56bDS.Employee.Rows.Count
        EmptyRec = (RecordCount = 0)
        SetConditionMode("Search")
        TShow.Enabled = EmptyRec
    End Sub

    Private Sub TShow_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TShow.Tick
        ' Runs once after the form shows, as PerformClick needs a visible button.
        TShow.Enabled = False
        InfoBox(NoRecordMessage)
        BtnCreNew.PerformClick()
    End Sub

    Private Sub BtnCreNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCreNew.Click
        ' Create mode is set before AddNew, so PositionChanged gives the new row the defaults. The
        ' new row comes last; not every platform moves to it.
        SetConditionMode("Create")
        EmployeeBindingSource.AddNew()
        EmployeeBindingSource.MoveLast()
        SurnameTextBox.Focus()
    End Sub

    Private Sub BtnQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnQuit.Click
        If CreateMode Or EditMode Then
            ' Cancel. The binding may already have written to the row, so the table's unsaved
            ' changes, this record's alone while the form is held on it, are rejected too.
            Ir56bDS.Employee.RejectChanges()
            EmployeeBindingSource.CancelEdit()
            SetConditionMode("Search")
        Else
            Me.Close()
        End If
    End Sub

    Private Sub SetConditionMode(ByVal Mode As String)
        ' "Search" browses the records. "Create" and "Edit" hold the form on one record until it is
        ' saved or cancelled, so the other buttons and the navigator are off and Quit becomes Cancel.
        CreateMode = (Mode = "Create")
        EditMode = (Mode = "Edit")
        For Each Ctrl As Control In New Control() {BtnCreNew, BtnSearch, BtnDelete, BTNPrint, BtnSaveFloppy, BtnPrtAll, BindingNavigator1}
            Ctrl.Enabled = (Mode = "Search")
        Next
        BtnUpdate.Enabled = (Mode <> "Search")
        If Mode = "Search" Then BtnQuit.Text = BtnQuitT Else BtnQuit.Text = BtnCancelT
        ' Back in Search mode the record shown takes its own status and flags again: PositionChanged
        ' can come while a new record is saved or dropped, still in Create mode, and need not come
        ' when a deleted record gives way to another.
        If Mode = "Search" Then EmployeeBindingSource_PositionChanged(Me, EventArgs.Empty)
    End Sub

    Private Sub SetUpdate(ByVal Updated As Boolean)
        ' A change to a shown record turns on Save until it is saved or cancelled.
        If Updated And Not CreateMode Then SetConditionMode("Edit")
    End Sub

    Private Sub PageCtrl_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Modified is set by the user's typing, not by the binding showing another row. It is cleared
        ' here, as not every platform clears it when the text is set.
        If sender.Modified Then
            sender.Modified = False
            SetUpdate(True)
        End If
    End Sub

    Private Sub SetupDataView()
        EmpeRow = EmployeeBindingSource.Current
    End Sub

    Private Sub SetStatus(ByVal Status As String)
        ' Checking the button raises its handler, which does nothing as CurStatus already holds the
        ' status. Only records other than "O" carry a sheet number of their own.
        Select Case Status
            Case "A" : RBtnAStatus.Checked = True
            Case "R" : RBtnRStatus.Checked = True
            Case "S" : RBtnSStatus.Checked = True
            Case Else : RBtnOStatus.Checked = True
        End Select
        SheetNoTextBox.Enabled = (Status <> "O")
        If Status = "O" Then SheetNoTextBox.BackColor = SystemColors.Control Else SheetNoTextBox.BackColor = Color.White
    End Sub

    Private Sub RBtnStatus_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBtnOStatus.CheckedChanged, RBtnRStatus.CheckedChanged, RBtnSStatus.CheckedChanged
        ' The fifth letter of the button's name is its status: RBtnOStatus gives "O".
        Dim Status As String = Mid(sender.Name, 5, 1)
        If EmployeeBindingSource.Position > -1 Then
            If sender.Checked And CurStatus <> Status Then
                CurStatus = Status
                SetStatus(CurStatus)
                SetUpdate(True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The flags come from the row as well as from the boxes, and a row's value may be DBNull, so
    ''' each is taken as an Object and read with ToString.
    ''' </summary>
    Private Sub ChkMarried(ByVal MStatus As Object)
        ' "2" (married) opens the spouse's fields.
        For Each Ctrl As TextBox In New TextBox() {SpouseNameTextBox, SpouseHKIDTextBox, SpouseChkDigitTextBox, SpousePassportTextBox}
            Ctrl.Enabled = (MStatus.ToString = "2")
        Next
    End Sub

    Private Sub ChkResidence(ByVal QFlag As Object)
        ' "1" opens both places of residence, the other boxes of page 3. The designer's text for
        ' QFlag calls this before Load has built the arrays.
        For Each Ctrl As Control In TabPage3.Controls
            If TypeOf Ctrl Is TextBox And Ctrl IsNot QFlagTextBox Then Ctrl.Enabled = (QFlag.ToString = "1")
        Next
    End Sub

    Private Sub ChkOSeaFlag(ByVal OSeaFlag As Object)
        ' "1" opens the amount, name and address of the non-Hong Kong company.
        For Each Ctrl As TextBox In New TextBox() {OSeaAmountTextBox, OSeaNameTextBox, OSeaAddressTextBox}
            Ctrl.Enabled = (OSeaFlag.ToString = "1")
        Next
    End Sub

    Private Sub SumTotalIncome()
        Dim Total As Double = 0
        ' Val stops at a comma, so the grouping commas are dropped first.
        For Each Ctrl As TextBox In IncomeCtrl
            Total += Val(Replace(Ctrl.Text, ",", ""))
        Next
        ' The return file holds an employee's total in nine digits at most.
        InvalidIncome = Total > 999999999
        TotalTextBox.Text = Format(Total, "###,###,###,##0")
    End Sub

    Private Sub PeriodCtrl_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not Check_Period_Char(e.KeyChar) Then e.KeyChar = Chr(0)
    End Sub

    Private Sub AmountCtrl_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not Check_Int_Comma_Char(e.KeyChar) Then e.KeyChar = Chr(0)
    End Sub

    Private Sub AmountCtrl_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        FieldText = sender.Text
        ' ChkIncomeInput refuses a wrong character with its own message and groups the digits, so
        ' "1234567" becomes "1,234,567". A figure too long for the box once grouped is refused too.
        ' The binding has taken the typed text before LostFocus, so the grouped one is written to it.
        If ChkIncomeInput(FieldText) And FieldText.Length <= sender.MaxLength Then
            sender.Text = FieldText
            sender.DataBindings("Text").WriteValue()
            SumTotalIncome()
        Else
            If FieldText.Length > sender.MaxLength Then Errbox(InputInvalid)
            sender.Focus()
        End If
    End Sub

    Private Function CheckCurrentPage(ByVal Page As Integer) As Boolean
        Select Case Page
            Case 0 : Return CheckPage1()
            Case 1 : Return CheckPage2()
            Case 2 : Return CheckPage3()
            Case Else : Return CheckPage4()
        End Select
    End Function

    ''' <summary>
    ''' Shows the message, then the page and the box at fault, and returns False for the page check.
    ''' PageChecking keeps the tab change from checking a page again and the HKID box from its own
    ''' message.
    ''' </summary>
    Private Function PageError(ByVal Page As Integer, ByVal Ctrl As TextBox, ByVal Msg As String) As Boolean
        PageChecking = True
        Errbox(Msg)
        TabControl1.SelectedIndex = Page
        Ctrl.Focus()
        PageChecking = False
        Return False
    End Function

    Private Function CheckPage1() As Boolean
        ' The sheet number is open, and needed, only for records other than "O".
        If SheetNoTextBox.Enabled And Trim(SheetNoTextBox.Text) = "" Then Return PageError(0, SheetNoTextBox, SheetNoMsg)
        If Trim(SurnameTextBox.Text) = "" Then Return PageError(0, SurnameTextBox, SurnameMsg)
        If Trim(FirstNameTextBox.Text) = "" Then Return PageError(0, FirstNameTextBox, FirstNameMsg)
        ' Check_HK_ID also refuses a number without its check digit, or a check digit alone.
        For i As Integer = 0 To 2 Step 2
            If HKIDCtrl(i).Text & HKIDCtrl(i + 1).Text <> "" AndAlso Not Check_HK_ID(HKIDCtrl(i).Text, HKIDCtrl(i + 1).Text) Then
                Return PageError(0, HKIDCtrl(i), InvalidHKID)
            End If
        Next
        If Trim(SexTextBox.Text) = "" Then Return PageError(0, SexTextBox, SexMsg)
        If Trim(RAddress1TextBox.Text) = "" Then Return PageError(0, RAddress1TextBox, AddressMsg)
        If Trim(RAreaCodeTextBox.Text) = "" Then Return PageError(0, RAreaCodeTextBox, AreaCodeMsg)
        If Trim(CapacityTextBox.Text) = "" Then Return PageError(0, CapacityTextBox, CapacityMsg)
        Return True
    End Function

    Private Function CheckPage2() As Boolean
        Dim StartDate, EndDate As String
        ' Day and month are zero-padded, also in the row, so the dates compare as text (as in
        ' ReOrderSheetNo).
        For Each Ctrl As TextBox In IntCtrl
            If Trim(Ctrl.Text) = "" Then Return PageError(1, Ctrl, PeriodMsg)
            Ctrl.Text = Format(Val(Ctrl.Text), New String("0"c, Ctrl.MaxLength))
            Ctrl.DataBindings("Text").WriteValue()
        Next
        If Not Check_Date(EDay1TextBox.Text & EMonth1TextBox.Text & EYear1TextBox.Text) Then Return PageError(1, EDay1TextBox, DateMsg)
        If Not Check_Date(EDay2TextBox.Text & EMonth2TextBox.Text & EYear2TextBox.Text) Then Return PageError(1, EDay2TextBox, DateMsg)
        ' The employment lies within the return year, from 1 April of the year before to 31 March.
        StartDate = EYear1TextBox.Text & EMonth1TextBox.Text & EDay1TextBox.Text
        EndDate = EYear2TextBox.Text & EMonth2TextBox.Text & EDay2TextBox.Text
        If StartDate < CStr(CInt(My.Settings.RYear) - 1) & "0401" Then Return PageError(1, EDay1TextBox, Replace(StartDateMsg, "0110", CInt(My.Settings.RYear) - 1))
        If EndDate > My.Settings.RYear & "0331" Then Return PageError(1, EDay2TextBox, Replace(EndDateMsg, "0111", My.Settings.RYear))
        If StartDate > EndDate Then Return PageError(1, EDay1TextBox, SEDateMsg)
        SumTotalIncome()
        If InvalidIncome Then Return PageError(1, AIncomeTextBox, InvalidIncomeAmount)
        Return True
    End Function

    Private Function CheckPage3() As Boolean
        ' The first place of residence is needed only when QFlag "1" has opened its boxes.
        If Trim(QFlagTextBox.Text) = "" Then Return PageError(2, QFlagTextBox, RIndicatorMsg)
        If Q1Address1TextBox.Enabled And Trim(Q1Address1TextBox.Text) = "" Then Return PageError(2, Q1Address1TextBox, RAddressMsg)
        If Q1NatureTextBox.Enabled And Trim(Q1NatureTextBox.Text) = "" Then Return PageError(2, Q1NatureTextBox, RNatureMsg)
        If Q1PeriodTextBox.Enabled And Trim(Q1PeriodTextBox.Text) = "" Then Return PageError(2, Q1PeriodTextBox, RPeriodMsg)
        Return True
    End Function

    Private Function CheckPage4() As Boolean
        If Trim(OSeaFlagTextBox.Text) = "" Then Return PageError(3, OSeaFlagTextBox, OIndicatorMsg)
        If OSeaNameTextBox.Enabled And Trim(OSeaNameTextBox.Text) = "" Then Return PageError(3, OSeaNameTextBox, ONameMsg)
        Return True
    End Function

    Private Sub SurnameTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SurnameTextBox.KeyPress, FirstNameTextBox.KeyPress
        ' Only the characters that the LostFocus checks allow: letters, comma, period, hyphen, space.
        If Not (InStr(",.- ", e.KeyChar) > 0 Or Check_Eng_Char(e.KeyChar)) Then
            Beep()
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub SurnameTextBox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SurnameTextBox.LostFocus
        ' As for the given name, the first bad character clears the field and keeps focus here.
        For Each c As Char In SurnameTextBox.Text
            If Not (InStr(",.- ", c) > 0 Or Check_Eng_Char(c)) Then
                Beep()
                SurnameTextBox.Text = ""
                SurnameTextBox.Focus()
                Exit For
            End If
        Next
    End Sub

End Class
