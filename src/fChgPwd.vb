''' <summary>
''' Runs the password-change dialog, giving the user two failed tries before the program ends.
''' ChkTime is set to 2 on load and drops by one on each failure. A successful ChangePassword
''' against the configured database hands the new password to fLogin, closes this form and presses
''' fLogin's OK button. Cancel returns to fLogin with its password box cleared.
''' </summary>
Public Class fChgPwd
   Const NotChangeMsg = "無法更改密碼。"
   Dim ChkTime As Integer
   Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
      'OK button Clicked, check the new password is fullfill the requirement

      On Error GoTo L0
      ' After two failures ChkTime is 0, so the third OK click shows NotChangeMsg and ends the
      ' whole program.
      If ChkTime = 0 Then
         Call Errbox(NotChangeMsg)
         End
      End If
      ' When Check_RPass returns False, only the two new-password boxes are cleared; the old
      ' password is kept.
      If Not Check_RPass(PasswordTextBox.Text, RetypeNPassTextBox.Text) Then
         PasswordTextBox.Text = ""
         RetypeNPassTextBox.Text = ""
         PasswordTextBox.Focus()
         ChkTime = ChkTime - 1
         Exit Sub
      End If

      If Not ChangePassword(My.Settings.strDBPath, OldPassTextBox.Text, PasswordTextBox.Text) Then GoTo L0
      ' fLogin must receive the new password before this form closes and its OK button is clicked,
      ' so that login runs with that password.
      fLogin.Show()
      fLogin.PasswordTextBox.Text = PasswordTextBox.Text
      Me.Close()
      fLogin.BtnOK.PerformClick()
      Exit Sub

' Reached when ChangePassword returns False or on any runtime error through On Error, so all three
' boxes are cleared.
L0:
      OldPassTextBox.Text = ""
      PasswordTextBox.Text = ""
      RetypeNPassTextBox.Text = ""
      OldPassTextBox.Focus()
      ChkTime = ChkTime - 1

   End Sub
   Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
      fLogin.Show()
      fLogin.PasswordTextBox.Text = ""
      Me.Close()
   End Sub
   Private Sub fChgPwd_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
      If CheckedLargeFont Then Me.Font = New System.Drawing.Font(Me.Font.FontFamily, 12, FontStyle.Regular Or FontStyle.Bold)
      Me.Text = "更改密碼"
      Me.Font = New System.Drawing.Font(Me.Font, FontStyle.Regular)
      OldPasswordLabel.Text = "舊密碼"
      PasswordLabel.Text = "新密碼"
      RetypeNPassLabel.Text = "再輸入新密碼"
      Label1.Text = "確定？"
      OK.Text = "是(&Y)"
      Cancel.Text = "否(&N)"
      ChkTime = 2
   End Sub

End Class
