' Validates user input for the IR56B data-entry forms and shows the message boxes that report
' failures. The checks cover keystrokes, typed fields, tax identifiers, dates and passwords, and
' many of them normalise the caller's value through ByRef parameters. The module also checks the
' database: its column sizes, and whether a given password opens it with a recognised version. It
' also reads and widens Windows file and folder permissions. The module-level fields
' CheckedLargeFont, ProgramVersion and DBInvalidFieldLength are shared state, and CheckLogin and
' CheckDBField change them.
Imports System.Security.Principal
Imports System.Security.AccessControl
Imports System.Data.OleDb
Imports System.Text
Partial Module DBValidat
    Public Const NoRecordMessage As String = "沒有記錄存在。請輸入新記錄。"
    Public Const DeletedRec As String = "刪除一位僱員的記錄！"
    Public Const QuitProgram As String = "是否要離開本程式？"
    Public Const InvalidSex As String = "性別不正確。請輸入'M'或'F'。"
    Public Const InvalidRes As String = "提供居所指示不正確。請輸入'0'或'1'。"
    Public Const InvalidIncomeAmount As String = "數值太大。"
    Public Const InputInvalid As String = "輸入資料太長！請重新輸入。"
    Public Const SaveConfirm As String = "程式會將IR56B紀錄自動排序，儲存新紀錄檔案作提交稅務局之用。" _
                                            & vbLf & "請按「是」繼續。"

    Private Const MustInput As String = "請輸入所有共用的資料才往下頁。"
    Private Const InputError1 As String = "只可輸入字母，數字，'/'及'-'。"
    Public Const InputError2 As String = "只可輸入字母，數字，'/'，'-'及'.'。"

    Private Const InvalidPassword1 As String = "密碼包含不適當的字母。請重新輸入新密碼。"
    Private Const InvalidPassword2 As String = "無法登入。是否重試？（密碼不正確）"
    Private Const InvalidPassword3 As String = "無法登入。"
    Private Const InvalidPassword4 As String = "新密碼過短。請輸入至少３個字母。"
    Private Const InvalidPassword5 As String = "新密碼不正確。請重新輸入新密碼。"

    Private Const InvalidYear1 As String = "' 不是正確的年份，請重新輸入。"
    Private Const InvalidYear2 As String = "年份不正確。請輸入４位數字年份。"
    Private Const InvalidYear3 As String = "輸入年分必須在1996年後。"
    Private Const WarningMessage As String = "警告！更改年份將自動刪除所有在第2，3及4頁輸入的資料" & _
            "(包括入息詳情， 提供居所及海外入息等）。" & vbLf & "請緊記刪除不適用的僱員記錄。是否繼續？"

    Private Const InvalidSession As String = "不是正確的檔案號碼。請重新輸入。"
    Private Const InvalidBRN As String = "' 不是正確的檔案號碼，請重新輸入。"
    Private Const InvalidSubDate1 As String = "日期格式不正確。請用DDMMYYYY格式輸入。"
    Private Const InvalidSubDate2 As String = "遞交日期不可早於"
    Private Const InvalidSubDate3 As String = "年3月31日。"

    Public Const InvalidHKID As String = "香港身分證號碼不正確，請重新輸入。"
    Private Const InvalidInput As String = "輸入錯誤！"
    Private Const CentMsg As String = "不應包括角分！"
    Private Const MsgboxError As String = "錯誤"
    Private Const MsgboxConfirm As String = "確定"
    Private Const MsgboxInform As String = "資訊"
    ''' <summary>
    ''' The text "xxxxxxxx" is a placeholder that CheckDBField replaces with the offending column
    ''' name. The replacement changes this shared string for good, so a later failure finds no
    ''' placeholder left to replace.
    ''' </summary>
    Public DBInvalidFieldLength As String = "注意 ：" & vbLf & vbLf & _
                                  "因為數據資料檔案 (IR56B.MDB) 內某些欄位的「欄位大小」已被變更(例如：xxxxxxxx 欄位)，" & _
                                  "導至數據資料檔案不能使用。請將你現有的數據資料檔案重新命名或將它移至另一存儲夾，這程式在" & _
                                  "你下次進入時會再產生一個全新及標準的數據資料檔案供你輸入資料。"
    ''' <summary>
    ''' CheckLogin may upper-case this value, and ChkVersion copies it into records, so its case
    ''' follows the stored database version.
    ''' </summary>
    Public ProgramVersion As String = "4.2c"
    ''' <summary>
    ''' CheckLogin sets this to True only when the stored version ends in an upper-case "E" or "C".
    ''' </summary>
    Public CheckedLargeFont As Boolean

    Public HKIDTextBoxChecking As Boolean
    ''' <summary>
    ''' Every message helper beeps before showing its box. All failures reported in this module go
    ''' through Errbox.
    ''' </summary>
    Public Sub Errbox(ByVal ErrMsg As String)
        Beep()
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, MsgboxError)
    End Sub

    ''' <summary>
    ''' Returns True only when the user answers Yes. Closing the box any other way counts as No.
    ''' </summary>
    Public Function ConfirmBox(ByVal Msg As String) As Boolean
        Beep()
        If MsgBox(Msg, MsgBoxStyle.YesNo + MsgBoxStyle.Question, MsgboxConfirm) = MsgBoxResult.Yes Then
            Return True
        Else
            Return False
        End If
    End Function
    Public Sub InfoBox(ByVal Msg As String)
        Beep()
        MsgBox(Msg, MsgBoxStyle.Information, MsgboxInform)
    End Sub

    Public Sub MustInputted()
        Errbox(MustInput)
    End Sub

    ''' <summary>
    ''' Commas are stripped before the digits are counted, so grouping separators don't use up the
    ''' limit. For example, "1,234" with inLen 5 leaves "1234", which is 4 long, so the result is
    ''' True. An empty string always passes.
    ''' </summary>
    Public Function Check_Int_Length(ByVal InputStr As String, ByVal inLen As Integer) As Boolean
        If InputStr.Length > 0 Then
            Dim OutStr As String = ""
            For i As Integer = 1 To InputStr.Length
                If Mid(InputStr, i, 1) <> "," Then OutStr += Mid(InputStr, i, 1)
            Next
            If OutStr.Length < inLen Then Return True Else Return False
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' Keystroke filter that admits only "0" and "1", plus backspace (8) and Enter (13), so those
    ''' editing keys keep working.
    ''' </summary>
    Public Function Check_Int0_Char(ByVal InChar As Char) As Boolean
        If InChar = Chr(8) Or InChar = Chr(13) Then
            Return True
        ElseIf InChar = "0" Or InChar = "1" Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Passes when InputStr occurs anywhere inside "01 ". So "0", "1", " ", "01" and an empty
    ''' string all return True.
    ''' </summary>
    Public Function Check_Int0_Str(ByVal InputStr As String) As Boolean
        Dim CheckStr As String = "01 "
        If InStr(CheckStr, InputStr, CompareMethod.Text) > 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Same as Check_Int0_Char, but the allowed digits are "1" and "2".
    ''' </summary>
    Public Function Check_Int1_Char(ByVal InChar As Char) As Boolean
        If InChar = Chr(8) Or InChar = Chr(13) Then
            Return True
        ElseIf InChar = "1" Or InChar = "2" Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Substring test against "12 ", so "1", "2", "12", " " and an empty string pass.
    ''' </summary>
    Public Function Check_Int1_Str(ByVal InputStr As String) As Boolean
        Dim CheckStr As String = "12 "
        If InStr(CheckStr, InputStr, CompareMethod.Text) > 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Accepts the ASCII digits 0 to 9 and the two editing keys. Full-width or other Unicode digits
    ''' are rejected.
    ''' </summary>
    Public Function Check_Int_Char(ByVal InChar As Char) As Boolean
        If InChar = Chr(8) Or InChar = Chr(13) Then
            Return True
        ElseIf InChar >= "0" And InChar <= "9" Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' A "." gets its own cents message before being rejected, because amounts must be whole
    ''' dollars. Commas pass so the user can type grouping separators. Everything else falls through
    ''' to the digit check.
    ''' </summary>
    Public Function Check_Int_Comma_Char(ByVal InChar As Char) As Boolean
        If InChar = "." Then
            Errbox(CentMsg)
            Return False
        ElseIf InChar = "," Then
            Return True
        Else
            Return Check_Int_Char(InChar)
        End If
    End Function

    ''' <summary>
    ''' Accepts only the unaccented ASCII letters A to Z in either case, plus backspace and Enter.
    ''' </summary>
    Public Function Check_Eng_Char(ByVal InChar As Char) As Boolean
        If InChar = Chr(8) Or InChar = Chr(13) Then
            Return True
        ElseIf (InChar >= "a" And InChar <= "z") Or (InChar >= "A" And InChar <= "Z") Then
            Return True
        Else
            Return False
        End If

    End Function
    Public Function Check_Letter_Char(ByVal InChar As Char) As Boolean
        If InChar = Chr(8) Or InChar = Chr(13) Then
            Return True
        ElseIf Check_Int_Char(InChar) Or Check_Eng_Char(InChar) Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' ByRef, so the caller's character is upper-cased even when the check fails. The message box
    ''' appears only for a rejected key.
    ''' </summary>
    Public Function Check_Sex_Char(ByRef InChar As Char) As Boolean
        InChar = UCase(InChar)
        If InChar = Chr(8) Or InChar = Chr(13) Then
            Return True
        ElseIf InChar = "F" Or InChar = "M" Then
            Return True
        Else
            Errbox(InvalidSex)
            Return False
        End If
    End Function
    ''' <summary>
    ''' The caller's string is upper-cased first and then looked up inside "FM ". That means "F",
    ''' "M", "FM", " " and an empty string are all accepted.
    ''' </summary>
    Public Function Check_Sex_Str(ByRef InputStr As String) As Boolean
        Dim CheckStr As String = "FM "
        InputStr = UCase(InputStr)
        If InStr(CheckStr, InputStr, CompareMethod.Text) > 0 Then
            Return True
        Else
            Errbox(InvalidSex)
            Return False
        End If
    End Function

    ''' <summary>
    ''' Expects DDMMYYYY. The month digits are mapped to an English month abbreviation and the text
    ''' is rebuilt as "Mon DD, YYYY" for IsDate. A day beyond the month's length, or a non-numeric
    ''' year, makes IsDate fail. Any length other than 8, or a month outside 01 to 12, returns False
    ''' at once.
    ''' </summary>
    Public Function Check_Date(ByVal strDate As String) As Boolean
        Dim strMonth As String

        If strDate.Length <> 8 Then Return False
        Select Case Mid(strDate, 3, 2)
            Case "01"
                strMonth = "Jan"
            Case "02"
                strMonth = "Feb"
            Case "03"
                strMonth = "Mar"
            Case "04"
                strMonth = "Apr"
            Case "05"
                strMonth = "May"
            Case "06"
                strMonth = "Jun"
            Case "07"
                strMonth = "Jul"
            Case "08"
                strMonth = "Aug"
            Case "09"
                strMonth = "Sep"
            Case "10"
                strMonth = "Oct"
            Case "11"
                strMonth = "Nov"
            Case "12"
                strMonth = "Dec"
            Case Else
                Return False
        End Select
        Return IsDate(strMonth & " " & Mid(strDate, 1, 2) & ", " & Mid(strDate, 5, 4))
    End Function


    ''' <summary>
    ''' Walks the string one character at a time. Asc of Mid from position i reads just that
    ''' character. Only codes 48 to 57 (digits), 65 to 90 and 97 to 122 (ASCII letters), and 8
    ''' (backspace) are allowed. The first bad character shows the password-character message and
    ''' stops the scan.
    ''' </summary>
    Public Function VCharSet(ByVal InStr As String) As Boolean
        Dim i, ic As Integer
        For i = 1 To Len(InStr)
            ic = Asc(Mid(InStr, i))
            If Not ((ic > 47 And ic < 58) Or (ic > 64 And ic < 91) Or (ic > 96 And ic < 123) Or (ic = 8)) Then
                Errbox(InvalidPassword1)
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Looks up the defined size of a column by name. "ER" searches the first seven employer names
    ''' (0 to 6), and any other table code searches employee names 0 to 80. An unknown name returns
    ''' -1.
    ''' </summary>
    Public Function CheckFieldLength(ByVal strDBName As String, ByVal strInput As String) As Integer
        Dim Length, i As Integer
        Length = -1
        If strDBName = "ER" Then
            For i = 0 To 6
                If strInput = DBAccess.ERDB_FieldName(i) Then
                    Length = DBAccess.ERDBFieldLength(i)
                    Exit For
                End If
            Next
        Else
            For i = 0 To 80
                If strInput = DBAccess.EEDB_FieldName(i) Then
                    Length = DBAccess.EEDBFieldLength(i)
                    Exit For
                End If
            Next
        End If
        Return Length
    End Function

    ''' <summary>
    ''' Opens its own ADODB connection and reads the schema through an ADOX catalog. Only tables
    ''' named exactly "Employer" and "Employee" are checked. The first column whose DefinedSize
    ''' differs from CheckFieldLength jumps to InvalidField.
    ''' </summary>
    Public Function CheckDBField(ByVal strDBCon As String) As Boolean
        Dim fldCount As Integer
        Dim newCatlog As New ADOX.Catalog
        Dim newCon As New ADODB.Connection
        Dim strFieldName, strTblName As String
        Dim fldLen, Checkfld, ChkTbl As Integer

        'produce the state of resave datababase
        newCon.ConnectionString = strDBCon
        newCon.Open()
        newCatlog.ActiveConnection = newCon

        'search each field length
        For ChkTbl = 0 To newCatlog.Tables.Count - 1
            If newCatlog.Tables(ChkTbl).Name = "Employer" Then
                strTblName = "ER"
            ElseIf newCatlog.Tables(ChkTbl).Name = "Employee" Then
                strTblName = "EE"
            Else
                strTblName = ""
            End If
            If strTblName <> "" Then
                For Checkfld = 0 To newCatlog.Tables(ChkTbl).Columns.Count - 1
                    strFieldName = newCatlog.Tables(ChkTbl).Columns(Checkfld).Name
                    fldLen = CheckFieldLength(strTblName, strFieldName)
                    ' The GoTo leaves both loops at once with strFieldName still holding the
                    ' mismatched column, which the error text then uses.
                    If newCatlog.Tables(ChkTbl).Columns(Checkfld).DefinedSize <> fldLen Then GoTo InvalidField
                Next
            End If
        Next

        ''close existing connection
        newCatlog = Nothing
        newCon.Close()
        ' Forces a collection so the released COM catalog and connection let go of the database
        ' file.
        System.GC.Collect()
        Return True
InvalidField:
        newCatlog = Nothing
        newCon.Close()
        ' Puts the failing column name into the shared notice. Callers show DBInvalidFieldLength
        ' after a False result.
        DBInvalidFieldLength = DBInvalidFieldLength.Replace("xxxxxxxx", strFieldName)
        Return False

    End Function

    ''' <summary>
    ''' Returns 0 when the password opens the database and the first column of the first employer
    ''' row holds a recognised version. It returns 2 when that version is not recognised, and 1 on
    ''' any exception. An exception covers a wrong password, an unreadable file, or an empty
    ''' employer table, where Rows(0) throws. The i argument only selects which failure message is
    ''' shown.
    ''' </summary>
    Public Function CheckLogin(ByVal strPass As String, ByVal i As Byte) As Integer
        Dim strDBPath As String = My.Settings.strDBPath
        Dim strConString As String = SetConString(strDBPath, strPass)
        Dim DAdapter As New OleDbDataAdapter
        Dim DCBuilder As New OleDbCommandBuilder
        Dim DTable As New DataTable
        Dim DBChkVersion As OleDbConnection = New OleDbConnection(strConString)

        Try
            DBChkVersion.Open()
            DAdapter = New OleDbDataAdapter("SELECT employer.* FROM employer", DBChkVersion)
            DCBuilder = New OleDbCommandBuilder(DAdapter)
            DAdapter.Fill(DTable)

            ' The two "4.0" versions are compared case-sensitively in lower case. The "4.1" and
            ' "4.2" values are lower-cased first, so any case of them is accepted.
            If DTable.Rows(0).Item(0).ToString = "4.0e" Or DTable.Rows(0).Item(0).ToString = "4.0c" _
                Or DTable.Rows(0).Item(0).ToString.ToLower = "4.1e" Or DTable.Rows(0).Item(0).ToString.ToLower = "4.1c" _
                Or DTable.Rows(0).Item(0).ToString.ToLower = "4.2e" Or DTable.Rows(0).Item(0).ToString.ToLower = "4.2c" Then
                CheckLogin = 0
                ' This second test is case-sensitive. Only the upper-case "4.2E" and "4.2C" turn
                ' on large fonts and upper-case ProgramVersion to match.
                If DTable.Rows(0).Item(0).ToString = "4.2E" _
                    Or DTable.Rows(0).Item(0).ToString = "4.2C" Then
                    CheckedLargeFont = True
                    ProgramVersion = ProgramVersion.ToUpper
                Else
                    CheckedLargeFont = False
                End If
            Else
                CheckLogin = 2
            End If

        Catch ex As Exception
            If i > 0 Then
                Errbox(InvalidPassword2)
            Else
                Errbox(InvalidPassword3)
            End If
            CheckLogin = 1

        Finally
            DTable.Dispose()
            DCBuilder.Dispose()
            DAdapter.Dispose()
            DBChkVersion.Close()
            DBChkVersion.Dispose()

        End Try
    End Function

    ''' <summary>
    ''' Measures the string as UTF-16 little-endian bytes. A character whose high byte (odd index)
    ''' is 0 and whose low byte is below 128 counts as ASCII. Each ASCII character lowers
    ''' NumChinChar by one and lowers the byte total by 1, or by 2 when ChinOnly is set. For
    ''' example, one ASCII letter plus one CJK character gives 4 bytes, which returns 3 with
    ''' NumChinChar 1. With ChinOnly it returns 2, and StrIn is rewritten to the CJK character
    ''' alone.
    ''' </summary>
    Public Function StrLen(ByRef StrIn As String, ByRef NumChinChar As Integer, Optional ByVal ChinOnly As Boolean = False) As Integer
        Dim strByteStr() As Byte = Encoding.Unicode.GetBytes(StrIn)
        Dim i, Length As Integer
        Dim AddStr As String
        Dim AddChar As Boolean
        Length = strByteStr.Length
        AddStr = ""
        NumChinChar = StrIn.Length

        For i = 0 To strByteStr.Length - 1
            AddChar = True
            If strByteStr(i) = 0 And i Mod 2 = 1 Then
                ' Characters from U+0080 to U+00FF also have a zero high byte, but their low byte
                ' is 128 or more, so they still count as two-byte characters.
                If strByteStr(i - 1) < 128 Then
                    NumChinChar -= 1
                    If ChinOnly Then
                        Length -= 2
                    Else
                        Length -= 1
                    End If
                    AddChar = False
                End If
            End If
            If i Mod 2 = 1 Then
                ' The character is appended at the high byte, when both bytes of the pair have
                ' been seen. Int(i / 2) turns the byte index into the character index.
                If AddChar Then AddStr += New String(StrIn.ToCharArray(Int(i / 2), 1))
            End If
        Next
        If ChinOnly Then
            StrIn = AddStr
        End If
        Return Length
    End Function

    ''' <summary>
    ''' Len of Nothing is 0, so a missing password also fails with the too-short message.
    ''' </summary>
    Public Function Check_NPassLen(ByVal strNewPassword As String) As Boolean
        If Len(strNewPassword) < 3 Then
            Errbox(InvalidPassword4)
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' The checks run in order: length, then allowed characters, then a match with the re-typed
    ''' copy. Only the first failure's message is shown.
    ''' </summary>
    Public Function Check_RPass(ByVal strNewPassword As String, ByVal strRPass As String) As Boolean
        If Not Check_NPassLen(strNewPassword) Then
            Return False
        ElseIf Not VCharSet(strNewPassword) Then
            Return False
        ElseIf strNewPassword <> strRPass Then
            Errbox(InvalidPassword5)
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Overwrites the caller's version with the running program's value. ProgramVersion may already
    ''' be upper-cased by CheckLogin.
    ''' </summary>
    Public Sub ChkVersion(ByRef strVersion As String)
        If strVersion <> ProgramVersion Then
            strVersion = ProgramVersion
        End If
    End Sub

    ''' <summary>
    ''' A blank year shows the must-input message. Otherwise the year must be numeric, at least four
    ''' characters after trimming, and greater than 1996. So "1996" is rejected and "1997" is
    ''' accepted.
    ''' </summary>
    Public Function Check_RYear(ByVal strRYear As String) As Boolean
        If Trim(strRYear) <> "" Then
            If Not IsNumeric(strRYear) Then
                Errbox("'" & strRYear & InvalidYear1)
            ElseIf Len(Trim(strRYear)) < 4 Then
                Errbox(InvalidYear2)
            ElseIf CDbl(strRYear) <= 1996 Then
                Errbox(InvalidYear3)
            Else
                Return True
            End If
            Return False
        Else
            MustInputted()
            Return False
        End If
    End Function

    ''' <summary>
    ''' PreYear empty means no year was entered before, so any value is accepted. When the year
    ''' changes and the user confirms, pages 2 to 4 are cleared through DBAccess.ResetPage2To4.
    ''' PreYear is then updated so the next call with the same year passes without asking again. On
    ''' No, PreYear is left unchanged.
    ''' </summary>
    Public Function ChkReturnYear(ByRef CurYear As String, ByRef PreYear As String) As Boolean
        If PreYear <> "" Then
            If CurYear <> PreYear Then
                Beep()
                If MsgBox(WarningMessage, MsgBoxStyle.YesNo + MsgBoxStyle.Question, MsgboxConfirm) = MsgBoxResult.Yes Then
                    DBAccess.ResetPage2To4()
                    PreYear = CurYear
                    Return True
                Else
                    Return False
                End If
            Else
                Return True
            End If
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' Trims and upper-cases the input, then compares it as a string against the range "A" to "Z".
    ''' The test is on where the text sorts, not on its length. On success the caller's value is
    ''' replaced with the normalised text.
    ''' </summary>
    Public Function Check_Session(ByRef strSession As String) As Boolean
        Dim OutStr As String
        If Trim(strSession) <> "" Then
            OutStr = UCase(Trim(strSession))
            If OutStr < "A" Or OutStr > "Z" Then
                Errbox("'" & strSession & "' " & InvalidSession)
                Return False
            Else
                strSession = OutStr
                Return True
            End If
        Else
            MustInputted()
            Return False
        End If
    End Function

    ''' <summary>
    ''' The number must be non-zero and is padded to eight digits with leading zeros. The first
    ''' seven digits are weighted 8, 1, 2, 3, 6, 7 and 8, and the sum modulo 10 must equal the
    ''' eighth digit. For example, "18" becomes "00000018". The seventh digit 1 gives 8, and 8 mod
    ''' 10 = 8 matches the last digit, so the caller's value becomes "00000018".
    ''' </summary>
    Public Function Check_BRN(ByRef strBRN As String) As Boolean
        Dim i, Digit1, Digit2, Digit3, Digit4, Digit5, Digit6, Digit7, Digit8 As Integer
        Dim OutStr As String
        If Trim(strBRN) <> "" Then
            If Not IsNumeric(strBRN) Then
                Errbox("'" & strBRN & InvalidBRN)
            ElseIf CInt(Int(strBRN)) = 0 Then
                Errbox("'" & strBRN & InvalidBRN)
            Else
                OutStr = Format(Int(strBRN), "#00000000")
                Digit1 = CInt(Mid(OutStr, 1, 1))
                Digit2 = CInt(Mid(OutStr, 2, 1))
                Digit3 = CInt(Mid(OutStr, 3, 1))
                Digit4 = CInt(Mid(OutStr, 4, 1))
                Digit5 = CInt(Mid(OutStr, 5, 1))
                Digit6 = CInt(Mid(OutStr, 6, 1))
                Digit7 = CInt(Mid(OutStr, 7, 1))
                Digit8 = CInt(Mid(OutStr, 8, 1))
                i = Digit1 * 8 + Digit2 + Digit3 * 2 + Digit4 * 3 + Digit5 * 6 + Digit6 * 7 + Digit7 * 8
                If Digit8 <> i Mod 10 Then
                    Errbox("'" & strBRN & InvalidBRN)
                Else
                    strBRN = OutStr
                    Return True
                End If
            End If
            Return False
        Else
            MustInputted()
            Return False
        End If
    End Function

    ''' <summary>
    ''' The date is rearranged to YYYYMMDD and compared as text against the return year followed by
    ''' "0331". Both sides are fixed-width digits, so text order matches date order. When strRYear
    ''' is empty the comparison can't fail, and only the format is checked.
    ''' </summary>
    Public Function Check_SubDate(ByVal strDate As String, ByVal strRYear As String) As Boolean
        If Trim(strDate) = "" Then
            MustInputted()
            Return False
        ElseIf Not Check_Date(strDate) Then
            Errbox(InvalidSubDate1)
            Return False
        ElseIf Mid(strDate, 5, 4) & Mid(strDate, 3, 2) & Mid(strDate, 1, 2) < strRYear & "0331" And strRYear <> "" Then
            Errbox(InvalidSubDate2 & strRYear & InvalidSubDate3)
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' An empty ID is accepted and written back as "". Seven characters must be one letter then six
    ''' digits, and eight characters must be two letters then six digits. Only a valid ID is written
    ''' back trimmed and upper-cased; an invalid one leaves the caller's value untouched.
    ''' </summary>
    Public Function CheckHKID(ByRef strHKID As String) As Boolean
        Dim OutStr As String = UCase(Trim(strHKID))
        If OutStr <> "" Then
            If OutStr.Length = 7 Then
                If Not IsNumeric(Right(OutStr, 6)) Or Not Char.IsLetter(OutStr, 0) Then
                    GoTo InvalidHKID
                End If
            ElseIf OutStr.Length = 8 Then
                If Not IsNumeric(Right(OutStr, 6)) Or Not Char.IsLetter(OutStr, 0) Or Not Char.IsLetter(OutStr, 1) Then
                    GoTo InvalidHKID
                End If
            Else
                GoTo InvalidHKID
            End If
        End If
        strHKID = OutStr
        Return True

InvalidHKID:
        Return False
    End Function

    ''' <summary>
    ''' Reuses CheckHKID for the format, then requires the ID and its check digit to be both present
    ''' or both absent. A single-letter ID is left-padded with a space so every ID takes nine slots.
    ''' Slots 0 to 7 are weighted 9 down to 2, with letters valued A=10 up to Z=35 and the padding
    ''' space fixed at 324.
    ''' </summary>
    Public Function Check_HK_ID(ByRef InHKIDStr As String, ByRef InChkDigitStr As String) As Boolean
        Dim AZ As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
        Dim TotalStr, ChkStr As String
        Dim TotalHKID() As Char
        Dim i, Number As Integer
        Dim P1, P2, P3, P4, P5, P6, P7, P8, PT As Integer

        If Not CheckHKID(InHKIDStr) Then
            Return False
        ElseIf InHKIDStr <> "" And InChkDigitStr = "" Then
            Return False
        ElseIf InHKIDStr = "" And InChkDigitStr <> "" Then
            Return False
        End If

        TotalStr = InHKIDStr.ToUpper & InChkDigitStr.ToUpper
        If TotalStr.Length = 8 Then TotalStr = " " & TotalStr
        TotalStr = TotalStr.ToUpper
        TotalHKID = TotalStr.ToCharArray
        ChkStr = ""
        ' Any conversion or indexing error, such as both parts being empty, jumps to DoneChk and
        ' gives False.
        On Error GoTo DoneChk

        For i = 0 To 7
            Select Case i
                Case 0
                    If TotalHKID(i).ToString = " " Then
                        P1 = 324
                    Else
                        P1 = (AZ.IndexOf(TotalHKID(i)) + 10) * 9
                    End If
                Case 1
                    If TotalHKID(i).ToString = " " Then GoTo DoneChk
                    P2 = (AZ.IndexOf(TotalHKID(i)) + 10) * 8
                Case 2
                    P3 = CInt(TotalHKID(i).ToString) * 7
                Case 3
                    P4 = CInt(TotalHKID(i).ToString) * 6
                Case 4
                    P5 = CInt(TotalHKID(i).ToString) * 5
                Case 5
                    P6 = CInt(TotalHKID(i).ToString) * 4
                Case 6
                    P7 = CInt(TotalHKID(i).ToString) * 3
                Case 7
                    P8 = CInt(TotalHKID(i).ToString) * 2
            End Select
        Next
        PT = P1 + P2 + P3 + P4 + P5 + P6 + P7 + P8
        ' Example for "A123456": 324 + 80 + 7 + 12 + 15 + 16 + 15 + 12 = 481. Then 481 mod 11 = 8,
        ' so Number is 3 and the check digit must be "3". A result of 10 maps to "A" and 11 maps
        ' to "0".
        Number = 11 - (PT Mod 11)
        If Number > 9 Then
            Select Case Number
                Case 10
                    ChkStr = "A"
                Case 11
                    ChkStr = "0"
            End Select
        Else
            ChkStr = Number.ToString
        End If
        If TotalHKID(8).ToString = ChkStr Then
            Return True
        End If
DoneChk:
        Return False

    End Function

    ''' <summary>
    ''' Accepts the area letters F, H, K and N in either case and writes the upper-case letter back
    ''' to the caller. Backspace and Enter pass unchanged.
    ''' </summary>
    Public Function CheckArea(ByRef InChar As Char) As Boolean
        Dim CheckStr As String = "FHKN"
        Dim OutChar As Char
        If InChar = Chr(8) Or InChar = Chr(13) Then
            Return True
        Else
            OutChar = UCase(InChar)
            If InStr(CheckStr, OutChar) Then
                InChar = OutChar
                Return True
            Else
                Return False
            End If
        End If
    End Function

    ''' <summary>
    ''' "/", "-", "." and space pass without a message. Otherwise the character must be an ASCII
    ''' letter or digit, and a rejection shows InputError2.
    ''' </summary>
    Public Function Check_Period_Char(ByVal InChar As Char) As Boolean
        Dim CheckStr As String = "/-. "
        If InStr(CheckStr, InChar) > 0 Then
            Return True
        End If
        Check_Period_Char = Check_Letter_Char(InChar)
        If Not Check_Period_Char Then
            Errbox(InputError2)
        End If
    End Function
    ''' <summary>
    ''' Each character goes through Check_Int_Comma_Char. A "." therefore shows the cents message
    ''' there and then the general error here. The digits left after removing commas are reformatted
    ''' with grouping, so "0001234567" becomes "1,234,567". Empty input is returned unchanged as
    ''' valid.
    ''' </summary>
    Public Function ChkIncomeInput(ByRef IncomeStr As String) As Boolean
        Dim OutStr As String
        Dim i As Integer
        If IncomeStr.Length > 0 Then
            OutStr = ""
            For i = 1 To IncomeStr.Length
                If Check_Int_Comma_Char(IncomeStr(i - 1)) Then
                    If Mid(IncomeStr, i, 1) <> "," Then OutStr += Mid(IncomeStr, i, 1)
                Else
                    Errbox(InvalidInput)
                    Return False
                End If
            Next
            If OutStr.Length > 0 Then
                IncomeStr = Format(CLng(OutStr), "###,###,###,##0")
            Else
                IncomeStr = OutStr
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Same pattern as Check_Period_Char, but only "/" and "-" are allowed besides letters and
    ''' digits, so "." and space are rejected with InputError1.
    ''' </summary>
    Public Function Check_FileNumber_Char(ByVal InChar As Char) As Boolean
        Dim CheckStr As String = "/-"
        If InStr(CheckStr, InChar) > 0 Then
            Return True
        End If
        Check_FileNumber_Char = Check_Letter_Char(InChar)
        If Not Check_FileNumber_Char Then
            Errbox(InputError1)
        End If
    End Function

    ''' <summary>
    ''' When the screen is wider than the layout's original width, the window moves left by half the
    ''' extra width and is clamped at 0. For example, an original width of 800, a new width of 1024
    ''' and a position of 100 give 100 - 112 = -12, which becomes 0. A narrower or equal screen
    ''' keeps the original position.
    ''' </summary>
    Public Function WinLocationX(ByVal OriScreenX As Integer, ByVal NewScreenX As Integer, _
                      ByVal OriLocationX As Integer) As Integer
        Dim NewLocatX As Integer
        If NewScreenX > OriScreenX Then
            NewLocatX = OriLocationX - CInt((NewScreenX - OriScreenX) / 2)
            If NewLocatX < 0 Then NewLocatX = 0
        Else
            NewLocatX = OriLocationX
        End If
        Return NewLocatX
    End Function

    ''' <summary>
    ''' Returns True when a rule grants every bit in FSR, because the test is (rights And FSR) =
    ''' FSR. If FSR is Read plus Write, a rule granting only Read does not qualify. A rule can match
    ''' the user's account name, a group the user belongs to, or an identity whose value, minus its
    ''' last four characters, equals the user's SID minus its last four. Any exception returns
    ''' False.
    ''' </summary>
    Public Function Check_File_Access(ByRef strDirFile As String, _
                                ByRef FSR As FileSystemRights) As Boolean
        ' Windows access rules can only be read on Windows; elsewhere the file system itself decides.
        If Environment.OSVersion.Platform <> PlatformID.Win32NT Then Return True

        Try
            Dim myIdentity As WindowsIdentity = WindowsIdentity.GetCurrent
            Dim strUserID As String = myIdentity.User.Value
            ' Drops the last four characters of the SID string so the later comparison matches on
            ' the shared prefix, not the full SID.
            strUserID = strUserID.Substring(0, strUserID.Length - 4)
            Dim myPrincipal As New WindowsPrincipal(myIdentity)
            Dim Acct As Type = Type.GetType("System.Security.Principal.NTAccount")
            Dim DFSecurity As FileSecurity = _
                            My.Computer.FileSystem.GetFileInfo(strDirFile).GetAccessControl(AccessControlSections.Access)
            Dim authRuleFiles As AuthorizationRuleCollection = DFSecurity.GetAccessRules(True, True, Acct)
            Dim strSID As String
            Dim fsar As FileSystemAccessRule
            For Each fsar In authRuleFiles
                Dim strUser As String = fsar.IdentityReference.Value.ToUpper
                If strUser = myIdentity.Name.ToUpper Then
                    ' A name match without enough rights still goes on to the prefix comparison
                    ' below rather than ending the search.
                    If (fsar.FileSystemRights And FSR) <> FSR Then GoTo ChkGroup
                    Return True
                End If
                If myPrincipal.IsInRole(fsar.IdentityReference.Value) Then
                    If (fsar.FileSystemRights And FSR) = FSR Then _
                    Return True
                End If
ChkGroup:
                strSID = fsar.IdentityReference.Value
                ' Only identity values longer than 10 characters are cut and compared, so short
                ' names can't be trimmed below zero length.
                If strSID.Length > 10 Then
                    strSID = strSID.Substring(0, strSID.Length - 4)
                    If strSID = strUserID Then
                        If (fsar.FileSystemRights And FSR) = FSR Then _
                        Return True
                    End If
                End If
            Next
            Return False
        Catch ex As System.UnauthorizedAccessException
            Return False
        Catch ex2 As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Same rule matching as Check_File_Access, applied to the access rules of a directory.
    ''' </summary>
    Public Function Check_Folder_Access(ByRef strDirFile As String, _
                                ByRef FSR As FileSystemRights) As Boolean
        ' Windows access rules can only be read on Windows; elsewhere the file system itself decides.
        If Environment.OSVersion.Platform <> PlatformID.Win32NT Then Return True

        Try
            Dim myIdentity As WindowsIdentity = WindowsIdentity.GetCurrent
            Dim strUserID As String = myIdentity.User.Value
            strUserID = strUserID.Substring(0, strUserID.Length - 4)
            Dim myPrincipal As New WindowsPrincipal(myIdentity)
            Dim Acct As Type = Type.GetType("System.Security.Principal.NTAccount")
            Dim binFolder As IO.DirectoryInfo = My.Computer.FileSystem.GetDirectoryInfo(strDirFile)
            Dim DFSecurity As DirectorySecurity = binFolder.GetAccessControl(AccessControlSections.Access)
            Dim authRuleFiles As AuthorizationRuleCollection = _
            DFSecurity.GetAccessRules(True, True, Acct)
            Dim strSID As String
            Dim fsar As FileSystemAccessRule
            For Each fsar In authRuleFiles
                Dim strUser As String = fsar.IdentityReference.Value.ToUpper
                If strUser = myIdentity.Name.ToUpper Then
                    If (fsar.FileSystemRights And FSR) <> FSR Then GoTo ChkGroup
                    Return True
                End If
                If myPrincipal.IsInRole(fsar.IdentityReference.Value) Then
                    If (fsar.FileSystemRights And FSR) = FSR Then _
                    Return True
                End If
ChkGroup:
                strSID = fsar.IdentityReference.Value
                If strSID.Length > 10 Then
                    strSID = strSID.Substring(0, strSID.Length - 4)
                    If strSID = strUserID Then
                        If (fsar.FileSystemRights And FSR) = FSR Then _
                        Return True
                    End If
                End If
            Next
            Return False
        Catch ex As System.UnauthorizedAccessException
            Return False
        Catch ex2 As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Looks for a rule naming "BUILTIN\Users". If that rule already grants all of FSR, it returns
    ''' True. If not, it adds an Allow FullControl rule for the group, writes the security back to
    ''' the file and returns True. When no such rule exists, the loop ends and the default False is
    ''' returned. An exception also returns False.
    ''' </summary>
    Public Function ChangeAccessControl(ByVal strFileName As String, ByVal FSR As FileSystemRights) As Boolean
        Dim BUILTIN As String
        Try
            BUILTIN = "BUILTIN\Users"
            Dim fsecurity As FileSecurity = _
            My.Computer.FileSystem.GetFileInfo(strFileName).GetAccessControl()
            Dim TargetType As Type = Type.GetType("System.Security.Principal.NTAccount")
            Dim authRules As AuthorizationRuleCollection = fsecurity.GetAccessRules(True, True, TargetType)
            For Each fsar As FileSystemAccessRule In authRules
                If fsar.IdentityReference.Value = BUILTIN Then
                    If (fsar.FileSystemRights And FSR) = FSR Then
                        ChangeAccessControl = True
                        Exit Function
                    Else
                        fsecurity.AddAccessRule(New FileSystemAccessRule(BUILTIN, FileSystemRights.FullControl, _
                                                                   AccessControlType.Allow))
                        IO.File.SetAccessControl(strFileName, fsecurity)
                        ChangeAccessControl = True
                        Exit Function
                    End If
                End If
            Next
        Catch ex As Exception
            ChangeAccessControl = False
        End Try
    End Function
End Module
