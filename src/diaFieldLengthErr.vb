''' <summary>
''' Reports an invalid field length: on load the label shows the shared DBInvalidFieldLength text,
''' and OK sets the dialog result to OK before closing, so a caller of ShowDialog reads OK.
''' </summary>
Public Class diaFieldLengthErr
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub diaFieldLengthErr_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = DBInvalidFieldLength
    End Sub
End Class
