''' <summary>
''' Checks a typed password with CheckLogin and allows three tries, counted down in i. On success,
''' or on result 2 after fConvert and RenameFile, it saves the password and a connection string
''' built from it in the settings, then closes. Closing before OK_Click is set ends the program.
''' </summary>
Public Class fLogin
    Private i As Byte
    Private OK_Click As Boolean

    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        ' i starts at 3 in Load, so a third wrong password leaves it at 0 and Case Else ends the
        ' program.
        i -= 1 'See if the programme should exit with consecutive invalid inputs
        Select Case CheckLogin(PasswordTextBox.Text, i)
            Case 0 'Password is correct
                My.Settings.strPass = PasswordTextBox.Text
                My.Settings.strDBCon = SetConString(My.Settings.strDBPath, My.Settings.strPass)
                My.Settings.ir56bConnectionString = My.Settings.strDBCon
                OK_Click = True
                If Not CheckDBField(My.Settings.ir56bConnectionString) Then
                    ' Either answer to the dialog ends the program, because the database failed
                    ' CheckDBField.
                    If diaFieldLengthErr.ShowDialog() = Windows.Forms.DialogResult.OK Then End
                    End
                End If
            Case 2  'Conversion Prob
                My.Settings.strPass = PasswordTextBox.Text
                My.Settings.strDBCon = SetConString(My.Settings.strDBPath, My.Settings.strPass)
                My.Settings.ir56bConnectionString = My.Settings.strDBCon
                fConvert.ShowDialog()
                RenameFile(Application.CommonAppDataPath & "\")
                OK_Click = True
            Case Else
                If i > 0 Then
                    PasswordTextBox.Text = ""
                    PasswordTextBox.Focus()
                    Exit Sub
                Else : End
                End If
        End Select
        ' Only results 0 and 2 reach here, and both have set OK_Click, so FormClosed lets the
        ' program go on.
        Me.Close()
    End Sub

    Private Sub BtnQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnQuit.Click
        End
    End Sub

    Private Sub BtnChPass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnChPass.Click

        fChgPwd.Show()
        ' Hiding does not raise FormClosed, so the program keeps running while fChgPwd is open.
        Me.Hide()
    End Sub

    Private Sub fLogin_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        If Not OK_Click Then End
    End Sub

    Private Sub fLogin_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "登入視窗"
        Me.Font = New System.Drawing.Font(Me.Font, System.Drawing.FontStyle.Regular)
        PasswordLabel.Text = "請輸入密碼"
        BtnOK.Text = "確定(&O)"
        BtnChPass.Text = "更改密碼(&P)"
        BtnQuit.Text = "離開(&Q)"
        OK_Click = False
        i = 3
    End Sub
End Class
