Imports IR56B

' The login screen (J3) on a new database: a wrong password is refused with its message and the
' screen stays; the right one sets the password and connection and closes it.
Public Class LoginTests
    Inherits FormTest

    <Fact>
    Public Sub WrongPasswordIsRefusedThenTheRightOneOpensTheDatabase()
        Dim db As String = Path.Combine(NewDatabase(), "ir56b.mdb")
        IR56B.My.Settings.strDBPath = db
        IR56B.My.Settings.strPass = "" : IR56B.My.Settings.strDBCon = ""
        Closer.Start()
        Dim fm As New fLogin
        fm.Show()
        fm.PasswordTextBox.Text = "WRONG"
        fm.BtnOK.PerformClick()
        Assert.Equal("無法登入。是否重試？（密碼不正確）", Shown)
        Assert.True(fm.Visible)
        Assert.Equal("", fm.PasswordTextBox.Text)
        Assert.Equal("", IR56B.My.Settings.strPass)
        fm.PasswordTextBox.Text = "DB_PASSWORD"
        fm.BtnOK.PerformClick()
        Assert.Equal("DB_PASSWORD", IR56B.My.Settings.strPass)
        Assert.Equal(DBAccess.SetConString(db, "DB_PASSWORD"), IR56B.My.Settings.strDBCon)
        Assert.Equal(IR56B.My.Settings.strDBCon, IR56B.My.Settings.ir56bConnectionString)
        Assert.True(fm.IsDisposed)
    End Sub

End Class
