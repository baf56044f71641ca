''' <summary>
''' Updates the database while showing a progress form, driven by the ShowTime timer that the load
''' handler starts. WorkProcess moves from 0 (not started) to 1 (running) to 2 (done). The first
''' tick runs ConvertDB on the common application data folder. A result of 1 sets the bar to 100 and
''' marks the work done, and any other result ends the program. A later tick that finds the bar full
''' closes the form.
''' </summary>
Public Class fConvert
   Dim WorkProcess As Integer
   Private Sub ShowTime_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowTime.Tick
      If ConvBar.Value >= ConvBar.Maximum Then
         If WorkProcess = 2 Then Me.Close()
         Exit Sub
      End If

      ' WorkProcess is set to 1 before the call and never goes back to 0, so ConvertDB starts at
      ' most once.
      If WorkProcess = 0 Then
         WorkProcess = 1

         If ConvertDB(System.Windows.Forms.Application.CommonAppDataPath & "\") = 1 Then
            Me.TopMost = False
            ConvBar.Value = 100
            WorkProcess = 2
         Else
            End
         End If
      End If

   End Sub
   Private Sub fConvert_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If CheckedLargeFont Then
            Dim wWidth As Integer = Me.Size.Width
            Dim wHeight As Integer = Me.Size.Height
            Me.Font = New System.Drawing.Font(Me.Font.FontFamily, 12, FontStyle.Regular Or FontStyle.Bold)
            ' The larger font changes the form's size, so its position is recomputed from the old
            ' and new width and height.
            Dim tempX As Integer = WinLocationX(wWidth, Me.Size.Width, Me.Location.X)
            Dim tempY As Integer = WinLocationX(wHeight, Me.Size.Height, Me.Location.Y)
            Me.Location = New System.Drawing.Point(tempX, tempY)
        End If
        Me.Text = "更新資料庫"
        Me.Font = New System.Drawing.Font(Me.Font, FontStyle.Regular)
        lblConvert.Text = "程式正在更新資料庫，請稍等！"
        ShowTime.Enabled = True
        WorkProcess = 0
    End Sub
End Class
