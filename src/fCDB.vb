''' <summary>
''' Asks on load whether an earlier data file exists. Yes hides the question and opens a file
''' picker, then copies the chosen file into the common application data folder as ir56b.mdb and
''' returns OK. No, or an empty file name, returns Cancel after telling the user a new IR56B.mdb
''' database will be created.
''' </summary>
Public Class fCDB
    Dim CreateDBMsg As String = "程式將會建立一個新的資料庫(IR56B.mdb)。"
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Hide()
        OpenFileDialog1.ShowDialog()
        If OpenFileDialog1.CheckPathExists = True And OpenFileDialog1.FileName <> "" Then
            My.Computer.FileSystem.CopyFile(OpenFileDialog1.FileName, Application.CommonAppDataPath & "\ir56b.mdb")
            ' A copied file keeps the source's attributes, such as read-only, so they are reset to
            ' Normal.
            My.Computer.FileSystem.GetFileInfo(Application.CommonAppDataPath & "\ir56b.mdb").Attributes = IO.FileAttributes.Normal
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Else
            Cancel_Button_Click(Cancel_Button, EventArgs.Empty)
        End If
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        InfoBox(CreateDBMsg)
        Me.Close()
    End Sub

    Private Sub fCDB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Font = New System.Drawing.Font(Me.Font, System.Drawing.FontStyle.Regular)
        Me.Text = "尋找資料庫"
        Me.Label1.Text = "是否有以前的資料檔案？"
        OK_Button.Text = "是(&Y)"
        Cancel_Button.Text = "否(&N)"
        OpenFileDialog1.Title = "尋找資料檔案"
    End Sub
End Class
