' Converts an old Jet employer/employee database into a freshly created one. ConvertDB builds the
' new file, conectToMDB opens both files and fills module-level DataTables, and the Move routines
' copy and clean each row field by field before it is written back through command-builder
' adapters. Connections, adapters, tables, the row cursor m_intRowPosition and the status flag
' m_intReturn all live in public module fields, so conectToMDB must run before any Move or Save
' routine, and DatabaseClose must run after them. RenameFile is a separate step that swaps the
' converted file into the old file's name.
Option Strict Off
Option Explicit On
Module mdlDBconv
    ''' <summary>
    ''' Objects for the newly created database; adapters and command builders stay Nothing until
    ''' conectToMDB creates them.
    ''' </summary>
    Public m_cnMDB_new As New OleDb.OleDbConnection
    Public m_daEmployer_new As OleDb.OleDbDataAdapter
    Public m_daEmployee_new As OleDb.OleDbDataAdapter
    Public m_dtEmployer_new As New DataTable
    Public m_dtEmployee_new As New DataTable
    Public m_cbEmployer_new As OleDb.OleDbCommandBuilder
    Public m_cbEmployee_new As OleDb.OleDbCommandBuilder
    Public m_intRowPosition_new As Integer = 0

    ''' <summary>
    ''' Matching objects for the old database being read from.
    ''' </summary>
    Public m_cnMDB_old As New OleDb.OleDbConnection
    Public m_daEmployer_old As OleDb.OleDbDataAdapter
    Public m_daEmployee_old As OleDb.OleDbDataAdapter
    Public m_dtEmployer_old As New DataTable
    Public m_dtEmployee_old As New DataTable
    Public m_cbEmployer_old As OleDb.OleDbCommandBuilder
    Public m_cbEmployee_old As OleDb.OleDbCommandBuilder
    Public m_intRowPosition_old As Integer = 0
    Public m_strMDBname_old As String = "ir56b.mdb"
    ''' <summary>
    ''' Folder used by the parameterless DeleteTmpFile and by SaveEmployeeRecord's cleanup;
    ''' ConvertDB and RenameFile take their folder as a parameter instead.
    ''' </summary>
    Public m_strDBPath As String = Application.CommonAppDataPath & "\" 'Application path
    Public m_strMDBnameTmp As String = "2008a.ird"
    Public m_strMDBnameWorking As String = "workingmdb.ird"

    ''' <summary>
    ''' Password given to the new database whenever My.Settings.strPass is empty.
    ''' </summary>
    Public m_strPassword As String = "DB_PASSWORD"   '取消密碼後之密碼字串
    Public Const m_strMDBname As String = "ir56b.mdb"
    Public Const m_strMDBnameWorkingIR56B As String = "workTmp1.MDB"
    Public Const m_strMDBnameWorkingChkSum As String = "workTmp2.MDB"
    Public Const m_strWorkingTextFileName As String = "workTmp3.ird"
    Public Const m_strXMLnameWorkingIR56B As String = "workTmp1.XML"
    Public m_intEmployee_count As Integer
    ''' <summary>
    ''' Shared cursor: ConvertDB sets and advances it, and MoveEmployerRecord and MoveEmployeeDetail
    ''' read it to pick the source and target rows.
    ''' </summary>
    Public m_intRowPosition As Integer
    Public m_strCon As String
    Public m_drNewRow As DataRow

    ''' <summary>
    ''' Message shown when writing a converted row fails; it says the data file may have been
    ''' altered and is unusable, and asks the user to check it and try again.
    ''' </summary>
    Public Const m_strErrUpdate As String = "因為數據資料檔案可能已被變更，導至數據資料檔案不可使用。" + vbLf + _
                                            "請檢查你的數據資料檔案是否正確，然後再次嘗試。"
    ''' <summary>
    ''' Status flag: 1 means success, and conectToMDB or ConvertDB set it to 0 on failure.
    ''' </summary>
    Public m_intReturn As Integer = 1


    '-----------------------------
    ' ir56b.mdb
    '-----------------------------
    Public Sub DeleteTmpFile()

        ' Each missing or locked file is skipped so the rest are still attempted.
        On Error Resume Next

        Dim TmpStr As String

        ' The Replace is case-sensitive, so "workTmp1.MDB" becomes "workTmp1.ldb", the Jet lock
        ' file that sits beside the working database.
        TmpStr = Replace(m_strMDBnameWorkingIR56B, ".MDB", ".ldb", 1, -1, vbBinaryCompare)
        If My.Computer.FileSystem.FileExists(m_strDBPath & TmpStr) Then
            My.Computer.FileSystem.DeleteFile(m_strDBPath & TmpStr)
        End If

        If My.Computer.FileSystem.FileExists(m_strDBPath & m_strMDBnameWorkingIR56B) Then
            My.Computer.FileSystem.DeleteFile(m_strDBPath & m_strMDBnameWorkingIR56B)
        End If

        TmpStr = Replace(m_strMDBnameWorkingChkSum, ".MDB", ".ldb", 1, -1, vbBinaryCompare)
        If My.Computer.FileSystem.FileExists(m_strDBPath & TmpStr) Then
            My.Computer.FileSystem.DeleteFile(m_strDBPath & TmpStr)
        End If

        If My.Computer.FileSystem.FileExists(m_strDBPath & m_strMDBnameWorkingChkSum) Then
            My.Computer.FileSystem.DeleteFile(m_strDBPath & m_strMDBnameWorkingChkSum)
        End If

        If My.Computer.FileSystem.FileExists(m_strDBPath & m_strWorkingTextFileName) Then
            My.Computer.FileSystem.DeleteFile(m_strDBPath & m_strWorkingTextFileName)
        End If

        If My.Computer.FileSystem.FileExists(m_strDBPath & m_strXMLnameWorkingIR56B) Then
            My.Computer.FileSystem.DeleteFile(m_strDBPath & m_strXMLnameWorkingIR56B)
        End If

    End Sub

    Public Function SkipSelChar(ByRef InStr As String) As String
        ' Strips null, CR, LF and Chr(255) characters and turns tabs into spaces; for example "A"
        ' & vbTab & "B" & vbCrLf becomes "A B".
        SkipSelChar = InStr.Replace(vbNullChar, "").Replace(vbTab, " ").Replace(vbLf, "").Replace(vbCr, "").Replace(Chr(255), "")
    End Function

    Public Function ConvertDB(ByVal strDBPath As String) As Integer

        ' Clears any leftover swap file from an earlier RenameFile run before a new conversion
        ' starts.
        DeleteWorkingFile(strDBPath & m_strMDBnameWorking)
        If My.Computer.FileSystem.FileExists(strDBPath & m_strMDBnameTmp) Then
            ' An existing temp file stops the conversion; the function then ends without a Return
            ' and yields 0, the Integer default.
            DBValidat.Errbox("檔案 " & m_strMDBnameTmp & " 已存於工作目錄 (" & strDBPath & ") 內， 請將它移往其他目錄，及重新開啟程式。")
            m_intReturn = 0
        Else
            ' The password choice must match the one conectToMDB makes, or the new file could not
            ' be reopened.
            If My.Settings.strPass = "" Then
                m_strCon = DBAccess.SetConString(strDBPath & m_strMDBnameTmp, m_strPassword)
            Else
                m_strCon = DBAccess.SetConString(strDBPath & m_strMDBnameTmp, My.Settings.strPass)
            End If

            ' Creates the new file and its two tables, and adds header records before any data is
            ' copied.
            DBAccess.DBCreate(m_strCon)
            DBAccess.CR_Employer(m_strCon)
            DBAccess.CR_Employee(m_strCon)
            DBAccess.Add_HeaderRecord_Employer(m_strCon)
            DBAccess.Add_HeaderRecord_Employee(m_strCon)

            conectToMDB(strDBPath)
            ' On a failed open, both connections are released and the partly built files are
            ' removed.
            If m_intReturn = 0 Then
                DatabaseClose()
                DeleteWorkingFile(strDBPath & m_strMDBnameWorking)
                DeleteTmpFile(strDBPath)
                Return m_intReturn
            End If

            m_intRowPosition = 0

            ' Only row 0 of the employer table is copied, because m_intRowPosition is 0 here.
            If m_dtEmployer_old.Rows.Count > 0 Then
                MoveEmployerRecord()
                UpdateEmployerRecord()

                m_intEmployee_count = m_dtEmployee_old.Rows.Count
                Do While m_intRowPosition < m_dtEmployee_old.Rows.Count
                    ' Rows whose second column is "H" (any case) are header records and are not
                    ' copied.
                    If m_dtEmployee_old.Rows(m_intRowPosition).Item(1).ToString.ToUpper <> "H" Then
                        MoveEmployeeDetail()
                        SaveEmployeeRecord()
                    End If
                    m_intRowPosition += 1
                    ' Percentage done, for example 3 of 12 rows gives Int(300 / 12) = 25; the
                    ' count is never 0 inside this loop.
                    fConvert.ConvBar.Value = Int(m_intRowPosition * 100 / m_intEmployee_count)
                Loop
            End If
            DatabaseClose()
            Return (1)
        End If

    End Function

    Public Sub conectToMDB(ByVal strDBPath As String)
        'Connecting to the MDB file
        Try
            If My.Settings.strPass = "" Then
                m_cnMDB_old.ConnectionString = _
                    "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strDBPath & m_strMDBname_old
            Else
                m_cnMDB_old.ConnectionString = _
                    "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strDBPath & _
                    m_strMDBname_old & ";Jet OLEDB:Database Password=" & My.Settings.strPass
            End If
            ' A failure opening the old file exits before the new file is touched.
            m_cnMDB_old.Open()

            m_daEmployer_old = New OleDb.OleDbDataAdapter("SELECT employer.* FROM employer", m_cnMDB_old)
            m_cbEmployer_old = New OleDb.OleDbCommandBuilder(m_daEmployer_old)
            m_daEmployer_old.Fill(m_dtEmployer_old)

            ' This sort order sets the order of the copy loop, and so decides which EMID each
            ' employee gets.
            m_daEmployee_old = New OleDb.OleDbDataAdapter("SELECT employee.* FROM employee ORDER BY employee.Surname, employee.FirstName", m_cnMDB_old)
            m_cbEmployee_old = New OleDb.OleDbCommandBuilder(m_daEmployee_old)
            m_daEmployee_old.Fill(m_dtEmployee_old)

        Catch err As Exception
            DBValidat.Errbox("開啟原本的資料庫錯誤: " & err.Message)
            m_intReturn = 0
            Exit Sub
        End Try

        Try
            If My.Settings.strPass = "" Then
                ' Unlike the old file, the new one always opens with a password, falling back to
                ' m_strPassword.
                m_cnMDB_new.ConnectionString = _
                    "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strDBPath & _
                    m_strMDBnameTmp & ";Jet OLEDB:Database Password=" & m_strPassword
            Else
                m_cnMDB_new.ConnectionString = _
                "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strDBPath & _
                m_strMDBnameTmp & ";Jet OLEDB:Database Password=" & My.Settings.strPass
            End If
            m_cnMDB_new.Open()

            m_daEmployer_new = New OleDb.OleDbDataAdapter("SELECT employer.* FROM employer", m_cnMDB_new)
            ' The command builder lets Update generate insert and update commands from the SELECT.
            m_cbEmployer_new = New OleDb.OleDbCommandBuilder(m_daEmployer_new)
            m_daEmployer_new.Fill(m_dtEmployer_new)

            m_daEmployee_new = New OleDb.OleDbDataAdapter("SELECT employee.* FROM employee ORDER BY employee.Surname, employee.FirstName", m_cnMDB_new)
            m_cbEmployee_new = New OleDb.OleDbCommandBuilder(m_daEmployee_new)
            m_daEmployee_new.Fill(m_dtEmployee_new)

        Catch err As Exception
            MsgBox("開啟新的資料庫錯誤: " & err.Message)
            m_intReturn = 0
        End Try

    End Sub

    Private Sub DatabaseClose()

        m_dtEmployer_old.Dispose()
        m_dtEmployee_old.Dispose()
        ' Adapters and builders may still be Nothing if conectToMDB failed before creating them.
        If m_daEmployer_old IsNot Nothing Then m_daEmployer_old.Dispose()
        If m_daEmployee_old IsNot Nothing Then m_daEmployee_old.Dispose()
        If m_cbEmployer_old IsNot Nothing Then m_cbEmployer_old.Dispose()
        If m_cbEmployee_old IsNot Nothing Then m_cbEmployee_old.Dispose()
        m_cnMDB_old.Close()
        m_cnMDB_old.Dispose()

        m_dtEmployer_new.Dispose()
        m_dtEmployee_new.Dispose()
        If m_daEmployer_new IsNot Nothing Then m_daEmployer_new.Dispose()
        If m_daEmployee_new IsNot Nothing Then m_daEmployee_new.Dispose()
        If m_cbEmployer_new IsNot Nothing Then m_cbEmployer_new.Dispose()
        If m_cbEmployee_new IsNot Nothing Then m_cbEmployee_new.Dispose()
        m_cnMDB_new.Close()
        m_cnMDB_new.Dispose()

    End Sub

    Private Sub MoveEmployerRecord()
        Dim i As Integer

        ' Copies columns 1 to 6 by position, so both employer tables need these columns in the
        ' same order; it needs m_dtEmployer_new to already hold a row at index m_intRowPosition.
        For i = 1 To 6
            m_dtEmployer_new.Rows(m_intRowPosition).Item(i) = SkipSelChar(m_dtEmployer_old.Rows(m_intRowPosition).Item(i).ToString.Trim)
        Next
        m_dtEmployer_new.Rows(m_intRowPosition).Item(0) = DBValidat.ProgramVersion  'Mark the new record created by new program

    End Sub
    Private Sub UpdateEmployerRecord()
        m_daEmployer_new.Update(m_dtEmployer_new)
    End Sub

    Private Sub MoveEmployeeDetail()
        Dim i As Integer

        m_drNewRow = m_dtEmployee_new.NewRow()

        ' Columns 0 to 80 are copied by position, so both employee tables must have at least 81
        ' columns in matching order.
        For i = 0 To 80
            If m_dtEmployee_old.Rows(m_intRowPosition).Item(i).ToString.TrimEnd Is DBNull.Value Then
                m_drNewRow.Item(i) = ""
            Else
                m_drNewRow.Item(i) = SkipSelChar(m_dtEmployee_old.Rows(m_intRowPosition).Item(i).ToString.TrimEnd)
            End If
        Next
        ' Numbers come from the position in the sorted old table, including skipped header rows;
        ' position 4 gives "000005".
        m_drNewRow.Item("EMID") = Format(m_intRowPosition + 1, "#000000")

    End Sub

    ''' <summary>
    ''' Each added row is written at once. A failure closes both databases, deletes the new database
    ''' file, keeps the old one, and ends the program.
    ''' </summary>
    Private Sub SaveEmployeeRecord()

        On Error GoTo Update_DataTable_Err

        m_dtEmployee_new.Rows.Add(m_drNewRow)
Update_DataTable:
        ' Only the newly added row is in the Added state, so each call inserts just that row; rows
        ' saved earlier are already unchanged.
        m_daEmployee_new.Update(m_dtEmployee_new)

        Exit Sub
Update_DataTable_Err:
        DBValidat.Errbox(m_strErrUpdate)
Upd_DB_Err:
        DatabaseClose()
        DeleteWorkingFile(m_strDBPath & m_strMDBnameTmp)
        End

    End Sub

    Public Sub DeleteWorkingFile(ByVal strDBFillPath As String)
        ' A missing file is not an error; nothing is done.
        If My.Computer.FileSystem.FileExists(strDBFillPath) Then
            My.Computer.FileSystem.DeleteFile(strDBFillPath)  'Delete temp mdb
        End If
    End Sub

    Public Sub DeleteTmpFile(ByVal strDBPath As String)

        If My.Computer.FileSystem.FileExists(strDBPath & m_strMDBnameTmp) Then
            My.Computer.FileSystem.DeleteFile(strDBPath & m_strMDBnameTmp)  'Delete temp mdb
        End If

    End Sub

    Public Sub RenameFile(ByVal strDBPath As String)
        ' intStep records how far the renames got and is shown in the error message; for example
        ' "…:2" means the failure came after the first rename.
        Dim intStep As Integer = 1

        On Error GoTo Err_RenameFile

        Dim lcTmpFileInfo As System.IO.FileInfo = My.Computer.FileSystem.GetFileInfo(strDBPath & m_strMDBnameTmp)
        intStep = 11
        Dim lcOldFileInfo As System.IO.FileInfo = My.Computer.FileSystem.GetFileInfo(strDBPath & m_strMDBname_old)

        lcTmpFileInfo.Refresh()
        intStep = 12
        lcOldFileInfo.Refresh()
        If My.Computer.FileSystem.FileExists((strDBPath & m_strMDBnameTmp)) Then
            ' RenameFile takes a bare new name, so every file stays in strDBPath.
            My.Computer.FileSystem.RenameFile((strDBPath & m_strMDBnameTmp), (m_strMDBnameWorking))
        End If
        intStep = 2
        ' Three renames swap the files: temp to working, old to temp, then working to old, so the
        ' converted database takes the old name and the original is kept under the temp name.
        If My.Computer.FileSystem.FileExists((strDBPath & m_strMDBname_old)) Then
            My.Computer.FileSystem.RenameFile((strDBPath & m_strMDBname_old), (m_strMDBnameTmp))
        End If
        intStep = 3
        If My.Computer.FileSystem.FileExists((strDBPath & m_strMDBnameWorking)) Then
            My.Computer.FileSystem.RenameFile((strDBPath & m_strMDBnameWorking), (m_strMDBname_old))
        End If
        Exit Sub

Err_RenameFile:
        ' Any failure reports the error number, description and step, then ends the program, which
        ' can leave the swap half done.
        DBValidat.Errbox(Err.Number.ToString & ":" & Err.Description & ":" & intStep.ToString)
        End
    End Sub

End Module
