''' <summary>
''' Sets up the general-information screen that comes before the IR56B entries. On load it fills the
''' Employer table, captures the starting window position, applies the saved font choice and sets
''' the screen text. Continue checks each field in a fixed order, saves the bound Employer row and
''' closes the form. Closing the form any other way, or pressing Quit, ends the whole program. The
''' OK_Click flag tells the FormClosed handler which case applies, so it must be set to True before
''' Close is called.
''' </summary>
Public Class fSubInfo
    Private EmployerName As String                   'displayed Employer name
    Private Designation As String                    'displayed Employer Designation
    ''' <summary>
    ''' Stays False from Load until Continue has saved the data, so FormClosed only lets the program
    ''' carry on after a save.
    ''' </summary>
    Private OK_Click As Boolean
    ''' <summary>
    ''' Set once in Load before any radio button is checked, so FormRefresh can put the form back
    ''' here when Small font is chosen.
    ''' </summary>
    Private Old_LocationX As Integer            'Original Form's upper left X co-ordinate
    Private Old_LocationY As Integer            'Original Form's upper left Y co-ordinate

    'change the Form font from Small to Large, vice versa
    Private Sub FormRefresh()
        ' Left position for ReturnYearTextBox: 50 for Small font and 60 for Large.
        Dim width As Integer = 50
        Dim newWidth As Integer
        Dim newHeight As Integer
        ' Target size passed to DBValidat.WinLocationX, which returns the new upper left corner
        ' for the Large font layout.
        newWidth = 719
        newHeight = 524
        Dim X As Integer = Old_LocationX
        Dim Y As Integer = Old_LocationY

        If CheckedLargeFont = True Then                     'if CheckLargeFont = true, then use Large Font
            Me.Font = New Font(Me.Font.FontFamily, 12)      'change Font to Large
            X = DBValidat.WinLocationX(newWidth, Me.Size.Width, Me.Location.X)
            Y = DBValidat.WinLocationX(newHeight, Me.Size.Height, Me.Location.Y)
            Me.Location = New Point(X, Y)
            ' Moves the line down 100 and lengthens it by 200 from where it is now, so the result
            ' depends on its current position.
            LineShape1.Y1 = LineShape1.Y1 + 100
            LineShape1.Y2 = LineShape1.Y1
            LineShape1.X2 = LineShape1.X2 + 200
            width = 60
            RadioButton2.Checked = True                     'set Large Font Checked True
        Else
            Me.Font = New Font(Me.Font.FontFamily, 9)       'change Font to Small
            ' X and Y still hold the position captured in Load, so Small font returns the form to
            ' where it started.
            Me.Location = New Point(X, Y)
            LineShape1.Y1 = 350               'position of line
            LineShape1.Y2 = 350               'position of line
            LineShape1.X2 = 707               'length of line
        End If
        ReturnYearTextBox.Left = width
    End Sub

    'when Form is closed, terminate whole program
    Private Sub fSubInfo_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Only Continue sets OK_Click to True before Close. The X button or any other close leaves
        ' it False, and End then stops the program.
        If OK_Click = False Then
            End
        End If
    End Sub

    'when Form is loaded
    Private Sub fSubInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load checks one radio button, which fires its CheckedChanged handler and calls
        ' FormRefresh. That is why the location must be saved on the lines just above.
        Dim width As Integer = 50
        Old_LocationX = Me.Location.X                               'Original Form's upper left X co-ordinate
        Old_LocationY = Me.Location.Y                               'Original Form's upper left Y co-ordinate
        If CheckedLargeFont = True Then                 'if CheckLargeFont = true, then use Large Font
            RadioButton2.Checked = True                         'set Large Font Checked True
            width = 60
        Else
            RadioButton1.Checked = True                         'set Small Font Checked True
        End If
        Me.Text = "IR56B的一般資料"
        Me.Font = New Drawing.Font(Me.Font, FontStyle.Regular)
        Me.Label1.Text = "請輸入以下資料，並按「繼續」鍵到下一個畫面。"
        Me.ReturnYearLabel.Text = "截至"
        Me.ReturnYearTextBox.Left = width
        Me.Label6.Visible = True
        Me.Label6.Text = "年3月31日止1年內的僱主報稅表"
        Me.Label2.Text = "僱主檔案號碼"
        Me.SessionLabel.Left = Me.SessionLabel.Left - 80
        Me.SessionTextBox.Left = Me.SessionTextBox.Left - 80
        Me.BRNLabel.Left = Me.BRNLabel.Left - 80
        Me.BRNTextBox.Left = Me.BRNTextBox.Left - 80
        Me.Label3.Text = "（即在BIR56A表格左上角地址欄內所示號碼）"
        Me.NameLabel.Text = "僱主名稱"
        Me.SubmissionDateLabel.Text = "遞交日期"
        Me.SubmissionDateTextBox.Left = Me.SubmissionDateTextBox.Left - 110
        Me.Label4.Left = Me.Label4.Left - 115
        Me.Label4.Text = "（日月年 例：01052013）"
        Me.DesignationLabel.Text = "職位（請敘明：東主、首合夥人、公司秘書、經理、董事、清盤人、主要職員或非居港人士的代理人）"
        Me.Label5.Text = "本頁輸入的資料將套用於所有輸入IR56B表格的適用資料。如更改本頁內的任何資料，" & _
            "將自動更新所有輸入IR56B表格的適用資料。"
        Me.btnContinue.Text = "繼續(&C)"
        Me.BtnQuit.Text = "離開(&Q)"
        Me.Label7.Text = "備註：資料庫將儲存在"
        Me.GroupBox1.Text = "選擇字體在屏幕顯示的大小"
        Me.RadioButton1.Text = "小字體(屏幕解像度須800x600或以上)"
        Me.RadioButton2.Text = "大字體(屏幕解像度須1024x768或以上)"
        ' The shown path combines the common application data folder with "\ir56b.mdb".
        Me.Label7.Text = Me.Label7.Text & Application.CommonAppDataPath & "\ir56b.mdb"

        EmployerTableAdapter.Fill(Ir56bDS.Employer)
        ' Reads only Rows(0), so the Employer table must hold at least one row or indexing fails.
        ' The return year is kept in My.Settings so ChkReturnYear can compare against it when
        ' Continue is pressed.
        My.Settings.RYear = Ir56bDS.Employer.Rows(0)("EmprReturnYear")        'string type is CHAR
        ' Keeps the stored name and designation as the last accepted values that the TextChanged
        ' handlers restore.
        EmployerName = Ir56bDS.Employer.Rows(0)("EmprName")
        Designation = Ir56bDS.Employer.Rows(0)("EmprDesignation")
        If (CStr(Ir56bDS.Employer.Rows(0)("EmprVersion")) = ProgramVersion) Then
        Else
            ' The case of ProgramVersion is set by the font radio buttons, so this write also
            ' records the current font choice in the row.
            Ir56bDS.Employer.Rows(0)("EmprVersion") = ProgramVersion
        End If
        OK_Click = False                                                'Employer  table has been filled
    End Sub

    'when Continue button is clicked, go to next Form
    Private Sub btnContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinue.Click
        ' Fields are checked in on-screen order. The first failure moves focus to that field and
        ' stops. Each value that passes is trimmed and stored in a shared variable: strRTN,
        ' strSession, strBRNNo or strBRNName.
        Dim sts As Boolean
        '***************************************************  Return Year ***********************
        sts = DBValidat.Check_RYear(ReturnYearTextBox.Text)     'Return Year
        If (sts = False) Then
            ReturnYearTextBox.Focus()
            Exit Sub
        Else
            strRTN = Trim(ReturnYearTextBox.Text)
        End If
        '***************************************************  Session       *********************
        sts = DBValidat.Check_Session(SessionTextBox.Text)      'Session
        If (sts = False) Then
            SessionTextBox.Focus()
            Exit Sub
        Else
            strSession = Trim(SessionTextBox.Text)
        End If
        '***************************************************  Employer BRN  *********************
        sts = DBValidat.Check_BRN(BRNTextBox.Text)              'BRN
        If (sts = False) Then
            BRNTextBox.Focus()
            Exit Sub
        Else
            strBRNNo = Trim(BRNTextBox.Text)
        End If
        '***************************************************  Employer Name *********************
        If (Trim(NameTextBox.Text) = "") Then
            ' An empty or all-space name shows the must-input message. The name is not sent to
            ' DBValidat.
            MustInputted()
            NameTextBox.Focus()
            Exit Sub
        Else
            strBRNName = Trim(NameTextBox.Text)
        End If
        '***************************************************  Submission Date *******************
        sts = DBValidat.Check_SubDate(SubmissionDateTextBox.Text, ReturnYearTextBox.Text)   'Sub Date
        If (sts = False) Then
            SubmissionDateTextBox.Focus()
            Exit Sub
        End If
        '***************************************************  Employer's Designation *************
        If (Trim(DesignationTextBox.Text) = "") Then
            MustInputted()
            DesignationTextBox.Focus()
            Exit Sub
        End If

        ' Runs after all field checks and compares the entered year with the year loaded from the
        ' database.
        sts = DBValidat.ChkReturnYear(ReturnYearTextBox.Text, My.Settings.RYear)
        If (sts = False) Then
            ReturnYearTextBox.Focus()
            Exit Sub
        End If

        Ir56bDS.Employer.Rows(0)("EmprVersion") = ProgramVersion
        ' Val turns the digits into a number. Check_RYear has already accepted the text at this
        ' point.
        My.Settings.RYear = Val(Me.ReturnYearTextBox.Text)              'string type
        My.Settings.strBRN = Me.BRNTextBox.Text                         'string type

        ' Validate and EndEdit copy the bound controls' values into the Employer row before Update
        ' writes the changes back to the database.
        Me.Validate()
        EmployerBindingSource.EndEdit()
        EmployerTableAdapter.Update(Ir56bDS.Employer)

        ' The binding source, adapter and connection are disposed, so they cannot be used again
        ' after Continue.
        Me.EmployerBindingSource.Dispose()
        Me.EmployerTableAdapter.Connection.Close()
        Me.EmployerTableAdapter.Connection.Dispose()
        Me.EmployerTableAdapter.Dispose()

        ' Must come before Close, because Close raises FormClosed, which ends the program when
        ' OK_Click is False.
        OK_Click = True
        Me.Close()
        Me.Dispose()
    End Sub

    'when Quit button is clicked, then terminate the program
    Private Sub BtnQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnQuit.Click
        ' Nothing is written back here, so any changes made on this screen are lost. End then
        ' stops the process at once.
        Ir56bDS.Dispose()
        Me.EmployerTableAdapter.Connection.Close()
        Me.EmployerTableAdapter.Connection.Dispose()
        Me.EmployerTableAdapter.Dispose()
        End
    End Sub

    '********************* Checking Input data Validation - Return Year ***********************
    'This is Allow user to Input digit numeric key only in ReturnYear textbox
    Private Sub ReturnYearTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ReturnYearTextBox.KeyPress
        Dim sts As Boolean
        ' Setting KeyChar to Chr(0) swallows the key, so a character rejected by Check_Int_Char
        ' never reaches the box.
        sts = DBValidat.Check_Int_Char(e.KeyChar)
        If (sts = False) Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    'Check ReturnYear correct or not
    Private Sub ReturnYearTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ReturnYearTextBox.Validating
        Dim sts As Boolean
        ' Empty text is skipped here and is only caught by Continue. On failure, e.Cancel is not
        ' set; focus is just moved back to the box.
        If (ReturnYearTextBox.Text <> "") Then
            sts = DBValidat.Check_RYear(ReturnYearTextBox.Text)     'Return Year
            If (sts = False) Then
                ReturnYearTextBox.Focus()
            End If
        End If
    End Sub
    '********************* Checking Input data Validation - Employer Session ***********************
    'Check Session correct or not
    Private Sub SessionTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SessionTextBox.Validating
        Dim sts As Boolean
        ' Same pattern as the return year check: empty text passes, and a failed Check_Session
        ' sends focus back.
        If (SessionTextBox.Text <> "") Then
            sts = DBValidat.Check_Session(SessionTextBox.Text)      'Session
            If (sts = False) Then
                SessionTextBox.Focus()
            End If
        End If
    End Sub
    '********************* Checking Input data Validation - Employer Submission Date *********
    'This is Allow user to Input digit numeric key only in Submission Date textbox
    Private Sub SubmissionDateTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SubmissionDateTextBox.KeyPress
        Dim sts As Boolean
        ' Uses the same key filter as ReturnYearTextBox.
        sts = DBValidat.Check_Int_Char(e.KeyChar)
        If (sts = False) Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    'check SubDate correct or not
    Private Sub SubmissionDateTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SubmissionDateTextBox.Validating
        Dim sts As Boolean
        If (SubmissionDateTextBox.Text <> "") Then
            ' The check uses whatever is in ReturnYearTextBox at the time, which may still be
            ' empty or invalid.
            sts = DBValidat.Check_SubDate(SubmissionDateTextBox.Text, ReturnYearTextBox.Text)   'Sub Date
            If (sts = False) Then
                SubmissionDateTextBox.Focus()
            End If
        End If
    End Sub
    '********************* Checking Input data Validation - BRN = EmprBRN(3:8) ***************
    Private Sub BRNTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles BRNTextBox.KeyPress
        Dim sts As Boolean
        ' Uses the same key filter as the other digit-only boxes.
        sts = DBValidat.Check_Int_Char(e.KeyChar)
        If (sts = False) Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    'check BRN correct or not
    Private Sub BRNTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles BRNTextBox.Validating
        Dim sts As Boolean
        ' Empty text is skipped. A failed Check_BRN sends focus back to the box.
        If (BRNTextBox.Text <> "") Then
            sts = DBValidat.Check_BRN(BRNTextBox.Text)          'BRN
            If (sts = False) Then
                BRNTextBox.Focus()
            End If
        End If
    End Sub

    Private Sub DesignationTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DesignationTextBox.TextChanged
        Dim width As Integer

        ' The length is measured by DBValidat.StrLen rather than Text.Length and compared with
        ' MaxLength. Text that is too long is replaced by the last accepted value. That
        ' replacement fires TextChanged again, this time with text that passes.
        width = DBValidat.StrLen(DesignationTextBox.Text, 0, False)
        If (width > DesignationTextBox.MaxLength) Then
            DesignationTextBox.Text = Designation
            Beep()
        Else
            Designation = DesignationTextBox.Text
        End If
    End Sub

    Private Sub NameTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NameTextBox.TextChanged
        Dim width As Integer

        ' Same length rule as the designation, using EmployerName as the last accepted value.
        width = DBValidat.StrLen(NameTextBox.Text, 0, False)
        If (width > NameTextBox.MaxLength) Then
            NameTextBox.Text = EmployerName
            Beep()
        Else
            EmployerName = NameTextBox.Text
        End If
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If (RadioButton1.Checked = True) Then
            ' Lower case marks the Small font choice. Continue writes this value into EmprVersion.
            ProgramVersion = ProgramVersion.ToLower
            CheckedLargeFont = False
            FormRefresh()
        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If (RadioButton2.Checked = True) Then
            ' Upper case marks the Large font choice. FormRefresh then applies the 12-point layout
            ' and moves the form.
            ProgramVersion = ProgramVersion.ToUpper
            CheckedLargeFont = True
            FormRefresh()
        End If
    End Sub

End Class
