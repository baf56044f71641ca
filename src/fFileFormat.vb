' Lets the user choose how the data file is submitted and records the choice in the shared SaveMDB
' flag. The report preview reads that flag to name the file .MDB or .XML. Continuing only closes
' the form.
Imports IR56B.DBAccess
Imports IR56B.DBValidat
Public Class fFileFormat
    Private Sub btnContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinue.Click
        Me.Close()
    End Sub

    Private Sub fFileFormat_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If CheckedLargeFont Then
            Dim orgWidth As Integer = Me.Size.Width
            Dim orgHeight As Integer = Me.Size.Height
            Me.Font = New System.Drawing.Font(Me.Font.FontFamily, 12, System.Drawing.FontStyle.Bold)
            Dim intX As Integer = WinLocationX(orgWidth, Me.Size.Width, Me.Location.X)
            Dim intY As Integer = WinLocationX(orgHeight, Me.Size.Height, Me.Location.Y)
            Me.Location = New Drawing.Point(intX, intY)
        End If
        Me.Text = "提交方法"
        Me.Font = New System.Drawing.Font(Me.Font, System.Drawing.FontStyle.Regular)
        Label1.Text = "選擇你提交存儲資料檔案往稅務局的方法："
        rbtnFmt1.Text = "儲存資料檔案於可攜式儲存工具〔例如：磁碟、唯讀光碟或唯讀數" & Chr(10) & "碼多功能光碟等〕作親臨/郵寄提交稅務局"
        rbtnFmt2.Text = "經互聯網上載資料檔案至「香港政府一站通」的僱主電子報稅服務"
        btnContinue.Text = "繼續(&C)"
        ' SaveMDB is set here so that the flag matches the default upload option even if
        ' rbtnFmt1's handler never runs.
        SaveMDB = False
        rbtnFmt2.Checked = True
    End Sub

    Private Sub rbtnFmt1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnFmt1.CheckedChanged
        ' Follows the button state, so SaveMDB is True only while the portable-media option is
        ' checked.
        If rbtnFmt1.Checked Then
            SaveMDB = True
        Else
            SaveMDB = False
        End If
    End Sub
End Class
