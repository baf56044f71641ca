''' <summary>
''' Starts the application after checking that the Access database it uses can be written, then runs
''' a fixed sequence of forms. Only one instance may run. A missing database can be created with its
''' tables and header records. An existing one either goes through a conversion, with a temporary
''' backup copy, or through a login before the processing form. All paths then build the connection
''' string from the stored path and password and run the remaining forms in order.
''' </summary>
Module StartupM

    ''' <summary>
    ''' The main entry point for the application.
    ''' </summary>
    <STAThread()> _
    Public Sub Main()

        Dim strVSFile, strDbPath, strDbFile As String
        Dim frmCdb As New fCDB
        Dim bCancel, bNewT As Boolean
        Dim newVersion As String

        ' Each message holds the placeholder xxxxxxxx, which is replaced by the offending path
        ' before it is shown.
        Dim msg As String = "資料檔 IR56B.MDB 存儲於虛擬存儲資料夾(xxxxxxxx)。請更改檔案名稱或將檔案搬移至另一資料夾。"
        Dim msg1 As String = "請與你的系統管理員聯絡，取得此檔案(xxxxxxxx)完全控制的權限。"
        Dim msg3 As String = "檔案不能寫入此路徑 (xxxxxxxx),請檢查你是否有寫入此路徑的權限。"

        ' GetProcessesByName includes this process, so a UBound above 0 means at least two matches
        ' (two processes give length 2, UBound 1) and this instance quits.
        If UBound(Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName)) > 0 Then Exit Sub

        '--------Check Access Right------------
        strVSFile = Application.UserAppDataPath
        ' A copy of the database under the Windows VirtualStore means earlier writes were
        ' redirected, so startup stops rather than use a different file.
        strVSFile = strVSFile.Replace("Roaming\BELNEMEX", "Local\VirtualStore\ProgramData\BELNEMEX") & "\ir56b.mdb"
        If My.Computer.FileSystem.FileExists(strVSFile) Then
            MessageBox.Show(msg.Replace("xxxxxxxx", strVSFile), "Error", MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        '-------------------------------------

        DeleteTmpFile()
        strDbFile = ""
        bCancel = False
        strDbPath = Application.CommonAppDataPath
        strDbPath = strDbPath & "\ir56b.mdb"

        ' An existing database must be writable, and when it is absent the folder must allow
        ' creating it.
        If My.Computer.FileSystem.FileExists(strDbPath) Then
            If Not Check_File_Access(Application.CommonAppDataPath & "\ir56b.mdb", Security.AccessControl.FileSystemRights.Write) Then
                MessageBox.Show(msg1.Replace("xxxxxxxx", strDbPath), "Error", MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
        ElseIf My.Computer.FileSystem.DirectoryExists(Application.CommonAppDataPath) Then
            If Not Check_Folder_Access(Application.CommonAppDataPath & "\", Security.AccessControl.FileSystemRights.WriteData) Then
                MessageBox.Show(msg3.Replace("xxxxxxxx", Application.CommonAppDataPath), "Error", MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
        End If

        My.Settings.strDBPath = strDbPath
        ' Dir returns an empty string when no matching file exists, which drives the
        ' create-or-open choice below.
        strDbFile = Dir(strDbPath, FileAttribute.Normal)

        If strDbFile = "" Then
            frmCdb.ShowDialog()
            ' Only a Cancel result creates the new database, its two tables and their header
            ' records, in that order.
            If frmCdb.DialogResult = DialogResult.Cancel Then
                My.Settings.strPass = "DB_PASSWORD"
                My.Settings.strDBCon = DBAccess.SetConString(My.Settings.strDBPath, My.Settings.strPass)

                DBAccess.DBCreate(My.Settings.strDBCon)

                DBAccess.CR_Employer(My.Settings.strDBCon)
                DBAccess.CR_Employee(My.Settings.strDBCon)
                DBAccess.Add_HeaderRecord_Employer(My.Settings.strDBCon)
                DBAccess.Add_HeaderRecord_Employee(My.Settings.strDBCon)

                My.Settings.strPass = "DB_PASSWORD"
                bNewT = False
            Else
                bNewT = True
                bCancel = True
            End If
            frmCdb.Close()
            frmCdb.Dispose()
        Else
            bNewT = True
        End If

        If bNewT Then

            newVersion = ""
            If DBAccess.CheckDBVersion(My.Settings.strDBPath, newVersion) = True And DBAccess.DBNoPass Then
                ' CopyFile fails if the target already exists, so any old backup is deleted first.
                If My.Computer.FileSystem.FileExists(Application.CommonAppDataPath & "\ir56b.def") Then
                    My.Computer.FileSystem.DeleteFile(Application.CommonAppDataPath & "\ir56b.def")
                End If

                My.Computer.FileSystem.CopyFile(strDbPath, Application.CommonAppDataPath & "\ir56b.def")
                My.Settings.strPass = ""
                ' fConvert runs with an empty password, and the password setting is restored
                ' before the connection string is rebuilt.
                Application.Run(fConvert)
                My.Settings.strPass = "DB_PASSWORD"
                RenameFile(Application.CommonAppDataPath & "\")
                My.Computer.FileSystem.DeleteFile(Application.CommonAppDataPath & "\ir56b.def")
            Else
                Application.Run(fLogin)
            End If
            My.Settings.ir56bConnectionString = DBAccess.SetConString(My.Settings.strDBPath, My.Settings.strPass)
            Application.Run(fProcess)
        End If

        ' Full control is granted on the database file before any later form opens it.
        ChangeAccessControl(strDbPath, Security.AccessControl.FileSystemRights.FullControl)

        My.Settings.strDBCon = DBAccess.SetConString(My.Settings.strDBPath, My.Settings.strPass)
        My.Settings.ir56bConnectionString = My.Settings.strDBCon

        ' Each Application.Run returns only when its form closes, so these forms appear one after
        ' another.
        Application.Run(fSubInfo)
        Application.Run(fIR56B)

        DeleteTmpFile()
    End Sub

End Module
