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

    Private Sub FirstNameTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirstNameTextBox.TextChanged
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
                    Errbox("香港身分證號碼不正確，請重新輸入。")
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
            Errbox("提供居所指示不正確。請輸入'0'或'1'。")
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
        ' RecordCourt 12 gives EMID "12" and leaves 13 for the next record.
        If CreateMode Then
            EmpeRow.Row("EMID") = RecordCourt.ToString
            RecordCourt += 1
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
        If ConfirmBox("刪除一位僱員的記錄！") Then
            Validate()
            EmployeeBindingSource.EndEdit()
            ' Delete only marks the row; Update sends it to the database. A negative Position
            ' afterwards means the table is empty, so a new record is started.
            Ir56bDS.Employee.Rows(EmployeeBindingSource.Position).Delete()
            EmployeeTableAdapter.Update(Me.Ir56bDS.Employee)
            If EmployeeBindingSource.Position < 0 Then
                InfoBox("沒有記錄存在。請輸入新記錄。")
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
                ' KeyValue 34 is Page Down and 33 is Page Up. Both wrap around the four tabs:
                ' forward from 3 goes to 0, back from 0 goes to 3.
                If e.KeyValue = 34 Then
                    If TabControl1.SelectedIndex = 3 Then
                        TabControl1.SelectedTab = TabControl1.TabPages(0)
                    Else
                        TabControl1.SelectedIndex = TabControl1.SelectedIndex + 1
                    End If
                ElseIf e.KeyValue = 33 Then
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
                If Not CheckPage1() Then Return
            ElseIf PreTab = 1 Then
                If Not CheckPage2() Then Return
            ElseIf PreTab = 2 Then
                If Not CheckPage3() Then Return
            ElseIf PreTab = 3 Then
                If Not CheckPage4() Then Return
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
        If ConfirmBox("程式會將IR56B紀錄自動排序，儲存新紀錄檔案作提交稅務局之用。" & vbLf & "請按「是」繼續。") Then
            'first, check whether there is any old record not up to date
            If OldRecExist Then
                Errbox("程式發現有原本的記錄沒有更新，這些記錄將不會儲存在磁碟內。" &
                       "你必須在儲存資料到磁碟前，更新或刪除這些記錄。請按「是」鍵離開及更改記錄！" &
                            vbLf & "(" & OldRecName & ")")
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
                    Errbox("程式發現有原本的記錄沒有更新，這些記錄將不會儲存在磁碟內。" &
                           "你必須在儲存資料到磁碟前，更新或刪除這些記錄。請按「是」鍵離開及更改記錄！" &
                                vbLf & "(" & OldRecName & ")")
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

End Class
