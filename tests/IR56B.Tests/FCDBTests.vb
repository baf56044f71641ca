Imports IR56B

' The first question of a start without a database (J1, J2): a file dialog left without a choice
' counts as No and announces the new database.
Public Class FCDBTests
    Inherits FormTest

    <Fact>
    Public Sub NoFileChosenCountsAsNo()
        Dim cancel As New Timer With {.Interval = 100}
        AddHandler cancel.Tick, Sub()
                                    For Each f As Form In Application.OpenForms
                                        If f.Text = "尋找資料檔案" Then f.Close() : Exit For
                                    Next
                                End Sub
        cancel.Start()
        Closer.Start()
        Dim fm As New fCDB
        fm.Show()
        fm.OK_Button.PerformClick()
        cancel.Stop()
        Assert.Equal("程式將會建立一個新的資料庫(IR56B.mdb)。", Shown)
        Assert.Equal(DialogResult.Cancel, fm.DialogResult)
    End Sub

End Class
