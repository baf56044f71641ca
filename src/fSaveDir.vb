' Builds a submission file in the working folder when the form loads, lets the user pick a
' destination, checks it, and copies the file there. DBAccess.SaveMDB picks the mode: an Access
' main database plus a checksum database built from a text file, or a single XML file. Load
' creates the working files and sets the default path. btnChgDir changes txtDBpathDBname, lblDir
' and SelDir. btnOK then runs the name, permission, overwrite, size and copy steps in order, and
' any failure re-enables the form. A load error closes the form through ErrTimer, and closing
' releases the shared DBAccess connections and deletes temporary files.
Imports System
Imports System.IO
Imports System.Data.OleDb
Imports System.Security.AccessControl

Public Class fSaveDir
    Private CriticalError As Boolean = False
    Private TmpDBCreated As Boolean = False
    Dim swCheckSum As StreamWriter
    Dim strConMainMDB As String
    Dim strConSumMDB As String
    Dim strFileTxt As String
    ''' <summary>
    ''' False when the file is too large for an A: drive. CheckDiskSpace and CheckFileName read it
    ''' to decide whether to show the change-drive message.
    ''' </summary>
    Dim rtnDBSize As Boolean
    ''' <summary>
    ''' Set by CheckFileName. True when the destination is not an A: drive; btnOK then lists the
    ''' four files to keep together.
    ''' </summary>
    Dim ODrive As Boolean
    ''' <summary>
    ''' Folder that btnOK checks for write permission. It comes from btnChgDir, or is C:\ by
    ''' default, not from the text the user typed.
    ''' </summary>
    Dim SelDir As String
    Dim CDirMsg As String = "請改變驅動器！"
    Dim WarnFileNMsg1 As String = "不可改變檔案名稱。請重新輸入"
    Dim WarnFileNMsg2 As String = "！"
    Dim DiskNotBlankMsg As String = "使用的磁碟不是空白的，請使用新的磁碟並重試。"
    Dim SaveDiskMsg1 As String = "程式正在將資料檔案儲存到驅動器，請稍等！"
    Dim SaveDiskMsg2 As String = "程式正在將資料檔案儲存到指定的驅動器，請稍等！"
    Dim NoDiskMsg As String = "請檢查你用作儲存檔案的驅動器是否正確，及檔案號碼的格式是否正確。"
    Dim SaveToDiskMsg As String = "資料檔案將會儲存到下面所顯示你的電腦中（請勿更改資料檔案的名稱）。" + ControlChars.Lf _
                       + "然後，請備份至磁碟或光碟作提交給稅務局之用。"
    Dim SaveToDiskMsg1 As String = "資料檔案將會儲存到下面所顯示你的電腦中（請勿更改資料檔案的名稱）。" + ControlChars.Lf _
                       + "這檔案將用作上載至僱主電子報稅服務作提交往稅務局。"
    Dim SaveToExtMsg As String = "資料檔案超過一張3.5"" 1.44MB 磁碟的容量，請選用其他儲存媒體（如光碟/極磁碟），請更改下面所顯示的路徑到相對的驅動器，並按確定鍵來儲存。"
    Dim PathErrMsg As String = "找不到路徑！"
    Dim PathErrMsg1 As String = "檔案不能寫入此路徑(NNNN)。請檢查你是否有寫入此路徑的權限。"
    Dim OtherDriveMsg As String = "請將以下四個檔案一併儲存在親臨/郵寄提交稅務局的磁碟或光碟中。" + ControlChars.Lf _
                       + ControlChars.Lf + "NNNNNNNN.MDB" + ControlChars.Lf _
                       + "NNNNNNNN.LDB" + ControlChars.Lf _
                       + "~~LOG~~.MDB" + ControlChars.Lf _
                       + "~~LOG~~.LDB"
    Dim lbl2MDBMsg As String = "〔擬儲存的檔案只可以親臨/郵寄提交稅務局，不可經互聯網提交。如欲經互聯網提交，你須按第一頁的「滙出資料」鍵，於「提交方法」版面，選擇「經互聯網提交」，並儲存有關檔案作提交之用。〕"
    Dim lbl2XMLMsg As String = "〔擬儲存的檔案只可以經互聯網提交至稅務局，不可以親臨/郵寄提交稅務局。如欲親臨/郵寄提交稅務局，你須按第一頁的「滙出資料」鍵，於「提交方法」版面，選擇「親臨/郵寄提交稅務局」，並儲存有關檔案作提交之用。〕"
    Dim RootErrMsg As String = "本程式不會在C:\根目錄上儲存檔案。"
    Dim FileExistMsg As String = "這資料夾已儲存有同一檔案名稱的資料檔。你可按「是」鍵去更新該資料檔或儲存匯出資料檔到另一資料夾。"

    Private Function CheckDiskSpace(ByVal strFileDir As String) As Boolean
        ' Fails only for a path starting with "A" (callers pass it uppercased) when the file
        ' exceeds 1360000 bytes. The message shows only if rtnDBSize is already False, so the
        ' first failure in Load changes the label text instead of showing a box.
        If (Mid(strFileDir, 1, 1) = "A") AndAlso (DBAccess.DBFileSize > 1360000) Then
            If rtnDBSize = False Then DBValidat.Errbox(CDirMsg)
            Return False
        Else
            Return True
        End If
    End Function

    Private Function CheckFileName(ByVal strFilePath As String) As Boolean
        Dim strFN As String
        Dim rtnFilename As String
        Dim MDBExt As String
        On Error GoTo L1

        If DBAccess.SaveMDB Then
            MDBExt = ".MDB"
        Else
            MDBExt = ".XML"
        End If

        ' Mid is 1-based, so starting at Length-12 takes the last 13 characters. For
        ' "C:\12345678.MDB" (length 15) it takes "\12345678.MDB". The name must match "\" + strBRN
        ' + extension, ignoring case.
        If UCase(Mid(strFilePath, (strFilePath.Length - 12))) <> UCase("\" + My.Settings.strBRN + MDBExt) Then
            Me.Enabled = False
            DBValidat.Errbox(WarnFileNMsg1 + My.Settings.strBRN + MDBExt + WarnFileNMsg2)     'Warning
            GoTo L1ErrHandler
        Else
            If UCase(Mid(strFilePath, 1, 1)) = "A" Then
                ODrive = False

                If Not rtnDBSize Then
                    DBValidat.Errbox(CDirMsg)
                    GoTo L1ErrHandler
                Else
                    ' For example "A:\*.*". Any returned name means the floppy already holds a
                    ' file.
                    rtnFilename = Dir(Mid(strFilePath, 1, 3) + "*.*", FileAttribute.Normal)

                    If Not (rtnFilename = "") Then
                        Me.Enabled = False
                        DBValidat.Errbox(DiskNotBlankMsg)
                        GoTo L1ErrHandler
                    End If

                    lblDesc.Text = SaveDiskMsg1
                End If
            Else
                ODrive = True
                ' Cutting 13 characters removes the file name and its backslash. For example
                ' "D:\Out\12345678.MDB" (length 19) keeps the first 6 characters, "D:\Out".
                If My.Computer.FileSystem.DirectoryExists(Mid(strFilePath, 1, strFilePath.Length - 13)) = False Then
                    Me.Enabled = False
                    DBValidat.Errbox(Mid(strFilePath, 1, strFilePath.Length - 13) + ":" + PathErrMsg)
                    GoTo L1ErrHandler
                End If

                lblDesc.Text = SaveDiskMsg2
            End If
        End If
        Return True

' Runtime errors land here. Error 52 shows the drive and name-format message, and any other error
' shows its number and text. It then falls into L1ErrHandler, which re-enables the form and
' refocuses the path box.
L1:
        Me.Enabled = False
        If Err.Number = 52 Then
            DBValidat.Errbox(NoDiskMsg)
        Else
            DBValidat.Errbox(Err.Number.ToString + ":" + Err.Description)
        End If
L1ErrHandler:
        Me.Enabled = True
        txtDBpathDBname.Focus()
        Return False
    End Function

    Private Function CopyFileToDest(ByVal MDBFullPath As String) As Boolean
        Dim Tf As String
        Dim TfLdb As String
        On Error GoTo L0

        If DBAccess.SaveMDB Then
            '-- Copy MDB to the specify directory
            Tf = Replace(MDBFullPath, My.Settings.strBRN + ".MDB", "", , , CompareMethod.Text)
            My.Computer.FileSystem.CopyFile(m_strDBPath + m_strMDBnameWorkingChkSum, Tf + "~~log~~.mdb", True)
            TfLdb = Replace(m_strMDBnameWorkingChkSum, ".MDB", ".ldb")
            My.Computer.FileSystem.CopyFile(m_strDBPath + TfLdb, Tf + "~~log~~.ldb", True)

            ' The main working database and its .ldb are copied to the chosen path, and existing
            ' files are overwritten. The .ldb target is the same path with the extension swapped.
            My.Computer.FileSystem.CopyFile(m_strDBPath + m_strMDBnameWorkingIR56B, MDBFullPath, True)
            TfLdb = Replace(m_strMDBnameWorkingIR56B, ".MDB", ".ldb")
            Tf = Replace(MDBFullPath, ".MDB", ".ldb", , , CompareMethod.Text)
            My.Computer.FileSystem.CopyFile(m_strDBPath + TfLdb, Tf, True)
        Else
            '-- Copy XML to the specify directory
            My.Computer.FileSystem.CopyFile(m_strDBPath + m_strXMLnameWorkingIR56B, MDBFullPath, True)
        End If

        Return True
L0:
        ' Error 5 is reported as a write-permission problem for the folder in Tf.
        If Err.Number = 5 Then
            DBValidat.Errbox(Replace(PathErrMsg1, "NNNN", Tf))
        Else
            DBValidat.Errbox(CStr(Err.Number) + ":" + Err.Description)
        End If

        Return False
    End Function

    Private Sub fSaveDir_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Each close or dispose runs even when an object was never created (this form creates none
        ' of them in XML mode). DeleteTmpFile is therefore always reached.
        On Error Resume Next
        DBAccess.ChkSumCon.Close()
        DBAccess.ChkSumCon.Dispose()
        DBAccess.EmprTA_Tmp.Connection.Close()
        DBAccess.EmprTA_Tmp.Connection.Dispose()
        DBAccess.EmprTA_Tmp.Dispose()
        DBAccess.EmpeTA_Tmp.Connection.Close()
        DBAccess.EmpeTA_Tmp.Connection.Dispose()
        DBAccess.EmpeTA_Tmp.Dispose()

        DeleteTmpFile()
    End Sub

    Private Sub frmSaveDir_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If DBValidat.CheckedLargeFont Then
            Dim intX As Integer
            Dim intY As Integer
            Dim OldWidth As Integer = Me.Size.Width
            Dim OldHeight As Integer = Me.Size.Height
            Me.Font = New Font(Me.Font.FontFamily, 12, FontStyle.Bold)
            ' Recomputes the position from the old and new sizes after the font change enlarges
            ' the form.
            intX = DBValidat.WinLocationX(OldWidth, Me.Size.Width, Me.Location.X)
            intY = DBValidat.WinLocationX(OldHeight, Me.Size.Height, Me.Location.Y)
            Me.Location = New Point(intX, intY)
        End If

        ' Resets the shared state before building, so a size or save error from an earlier opening
        ' of the form does not carry over.
        rtnDBSize = True
        DBAccess.SaveErr = False

        DeleteTmpFile()

        If DBAccess.SaveMDB Then
            strConMainMDB = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + m_strDBPath + m_strMDBnameWorkingIR56B
            strConSumMDB = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + m_strDBPath + m_strMDBnameWorkingChkSum

            DBAccess.ChkSumCon = New OleDbConnection(strConSumMDB)

            DBAccess.EmprTA_Tmp = New IR56B.ir56bDSTableAdapters.EmployerTableAdapter
            DBAccess.EmpeTA_Tmp = New IR56B.ir56bDSTableAdapters.EmployeeTableAdapter

            strFileTxt = m_strDBPath + m_strWorkingTextFileName
            ' The text file stays open while CrRetunMDB builds the main database. Its path is kept
            ' in strFileTxt for the checksum step below.
            DBAccess.OpenTextFile(strFileTxt)

            '-- Create returns.MDB and append data from dsTmp
            DBAccess.CrRetunMDB(strConMainMDB)
            DBAccess.CloseTextFile()
        Else
            DBAccess.CrRtnXML(m_strDBPath + m_strXMLnameWorkingIR56B)
        End If

        If DBAccess.SaveErr Then
            ' Load cannot close the form directly here. The timer's later tick clicks Cancel
            ' instead.
            ErrTimer.Enabled = True
            Exit Sub
        Else
            Me.Text = "儲存以作提交"

            Me.Font = New Font(Me.Font, FontStyle.Regular)
            Label1.Text = "資料檔案名稱："

            btnOK.Text = "確定(&O)"
            btnCancel.Text = "取消(&C)"
            btnChgDir.Text = "更改儲存資料夾(&F)"

            If DBAccess.SaveMDB Then
                ' Builds the checksum database from the text file and the finished main database,
                ' so it must follow CrRetunMDB.
                DBAccess.CR_CheckSum(strConSumMDB, strFileTxt, m_strDBPath + m_strMDBnameWorkingIR56B)
                txtDBpathDBname.Text = "C:\" + My.Settings.strBRN + ".MDB"
                Label2.Text = lbl2MDBMsg
            Else
                txtDBpathDBname.Text = "C:\" + My.Settings.strBRN + ".XML"
                Label2.Text = lbl2XMLMsg
            End If

            SelDir = ("C:\")
            lblDir.Text = txtDBpathDBname.Text
            ' The default path starts with "C:", so this check passes on load and rtnDBSize
            ' becomes True. The else branch would show the external-media message.
            If CheckDiskSpace(txtDBpathDBname.Text.ToUpper.Trim) Then
                rtnDBSize = True
                If DBAccess.SaveMDB Then
                    lblDesc.Text = SaveToDiskMsg
                Else
                    lblDesc.Text = SaveToDiskMsg1
                End If
            Else
                rtnDBSize = False
                lblDesc.Text = SaveToExtMsg
            End If
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim OtherDrvMsg As String

        '-------------------------------------------------------
        '-- Cursor properties 
        '-------------------------------------------------------
        Me.Enabled = False
        Me.Cursor = Cursors.WaitCursor

        ' Each check below jumps to L0 on failure, which restores the cursor and re-enables the
        ' form so the user can correct the path.
        If Not CheckFileName(txtDBpathDBname.Text.Trim) Then GoTo L0

        'Check Access Write Permission
        If DBValidat.Check_Folder_Access(SelDir, FileSystemRights.WriteData) = False Then
            System.Windows.Forms.MessageBox.Show(PathErrMsg1.Replace("NNNN", SelDir), "Error", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error, System.Windows.Forms.MessageBoxDefaultButton.Button1)
            GoTo L0
        End If

        If My.Computer.FileSystem.FileExists(txtDBpathDBname.Text.Trim) Then
            If (System.Windows.Forms.MessageBox.Show(FileExistMsg, Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes) Then
                ' After the user confirms, the old file is deleted before the copy.
                My.Computer.FileSystem.DeleteFile(txtDBpathDBname.Text)
            Else
                GoTo L0
            End If
        End If

        ' Repeats the size check for a path the user typed by hand, such as one on A:.
        If Not CheckDiskSpace(txtDBpathDBname.Text.ToUpper.Trim) Then GoTo L0

        If Not CopyFileToDest(txtDBpathDBname.Text.Trim) Then GoTo L0

        ' Only MDB saves to a non-A: drive show the reminder, with strBRN in the file names.
        If ODrive And DBAccess.SaveMDB Then
            OtherDrvMsg = Replace(OtherDriveMsg, "NNNNNNNN", My.Settings.strBRN)
            MsgBox(OtherDrvMsg, , Me.Text)
        End If

        ' The report opens modally, and this form closes only after the report is dismissed.
        fEmpeReport.ShowDialog()
        Me.Close()
        Me.Dispose()
        Exit Sub

L0:
        Me.Enabled = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub ErrTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ErrTimer.Tick
        ' Disabled first so the tick fires only once.
        ErrTimer.Enabled = False
        Me.btnCancel.PerformClick()
    End Sub

    Private Sub btnChgDir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnChgDir.Click
        Dim strFolder As String

        FBDialog.ShowDialog()

        ' An empty SelectedPath, for example after the dialog is cancelled, leaves the current
        ' path unchanged.
        If FBDialog.SelectedPath = "" Then Exit Sub

        strFolder = FBDialog.SelectedPath
        ' A drive root such as "D:\" already ends in a backslash. Longer folder paths get one
        ' appended so the file name can follow.
        If (FBDialog.SelectedPath.Length > 3) Then
            strFolder = strFolder + "\"
        End If
        'Check Access Write Permission
        If DBValidat.Check_Folder_Access(strFolder, FileSystemRights.WriteData) = False Then
            If strFolder = "A:\" Then
                System.Windows.Forms.MessageBox.Show(CDirMsg, "Error", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error, System.Windows.Forms.MessageBoxDefaultButton.Button1)
            Else
                System.Windows.Forms.MessageBox.Show(PathErrMsg1.Replace("NNNN", strFolder), "Error", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error, System.Windows.Forms.MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
        Else
            If DBAccess.SaveMDB Then
                txtDBpathDBname.Text = strFolder + My.Settings.strBRN + ".MDB"
            Else
                txtDBpathDBname.Text = strFolder + My.Settings.strBRN + ".XML"
            End If

            ' Choosing Yes deletes the existing file now and accepts the new folder.
            If My.Computer.FileSystem.FileExists(txtDBpathDBname.Text) Then
                If (System.Windows.Forms.MessageBox.Show(FileExistMsg, Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes) Then
                    My.Computer.FileSystem.DeleteFile(txtDBpathDBname.Text)
                    lblDir.Text = txtDBpathDBname.Text
                    SelDir = strFolder
                Else
                    ' Declining restores the previously accepted path, and its folder, from lblDir.
                    txtDBpathDBname.Text = lblDir.Text
                    ' InStrRev finds the last backslash, so "D:\Out\12345678.MDB" gives SelDir
                    ' "D:\Out\".
                    SelDir = Mid(lblDir.Text, 1, InStrRev(lblDir.Text, "\"))
                End If
            Else
                SelDir = strFolder
                lblDir.Text = txtDBpathDBname.Text
            End If
        End If


    End Sub


End Class
