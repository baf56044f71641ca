''' <summary>
''' Lets the user pick an employee by surname and moves the main form's employee binding to that
''' record. On load, the employee rows are filled into this form's dataset and drawn into two trees
''' kept in step. TVNameList shows "Surname, FirstName" and TVEMID holds each EMID at the same root
''' and child position.
''' </summary>
Public Class fNameSearch
    
    Const LetterArray As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Me.Ir56bDS1.Dispose()
        fIR56B.Focus()
        Me.Close()
    End Sub

    Private Sub fNameSearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Declare Variables
        Dim X As Integer
        Dim dstr As String
        Dim tnTV1 As New TreeNode
        Dim tnTV2 As New TreeNode
        Dim LetterIndex As Char

        If CheckedLargeFont = True Then
            Dim UpWidth As Integer = Me.Size.Width
            Dim UpHeigth As Integer = Me.Size.Height
            Me.Font = New Font(Me.Font.FontFamily, 12, FontStyle.Bold)
            ' The size is taken before the font change, so the new location is worked out from
            ' both the old and new sizes.
            Me.Location = New Point( _
                    WinLocationX(UpWidth, Me.Size.Width, Me.Location.X), _
                    WinLocationX(UpHeigth, Me.Size.Height, Me.Location.Y))
        End If
        Me.Text = "姓名搜尋"

        Me.Font = New Font(Me.Font, FontStyle.Regular)
        Me.BtnExit.Text = "離開(&E)"
        Call fIR56B.EmployeeTableAdapter.FillByName(Me.Ir56bDS1.Employee)

        ' Insert 26 Root Node (Letter A to Z)   

        For X = 0 To 25
            Me.TVNameList.Nodes.Add(LetterArray(X).ToString)
            Me.TVEMID.Nodes.Add(LetterArray(X).ToString)
        Next

        ' Insert staff information in TreeView (TVNameList)
        For X = 0 To Me.Ir56bDS1.Employee.Rows.Count - 1
            ' A surname that is empty or starts with no letter A to Z has no group and is left out.
            If Me.Ir56bDS1.Employee.Rows.Count > 0 And UCase(Me.Ir56bDS1.Employee.Rows(X).Item("Surname").ToString) Like "[A-Z]*" Then
                ' The first letter is upper-cased, so IndexOf gives 0 to 25, e.g. "chan" gives 'C'
                ' and root 2.
                LetterIndex = UCase(Me.Ir56bDS1.Employee.Rows(X).Item("Surname").ToString(0))
                dstr = CStr(Me.Ir56bDS1.Employee.Rows(X).Item("Surname")) + ", " + _
                       CStr(Me.Ir56bDS1.Employee.Rows(X).Item("FirstName"))
                ' Both trees get their child in the same order, so a name's position matches its
                ' EMID's position.
                Me.TVNameList.Nodes(LetterArray.IndexOf(LetterIndex)).Nodes.Add(dstr)
                Me.TVEMID.Nodes(LetterArray.IndexOf(LetterIndex)).Nodes.Add(CStr(Me.Ir56bDS1.Employee.Rows(X).Item("EMID")))
            End If
        Next

    End Sub

    
    Private Sub TVNameList_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TVNameList.AfterSelect
        ' Root nodes are single letters, but children contain ", ", so only children pass and
        ' e.Node.Parent is never Nothing here.
        If e.Node.Text.Length > 1 Then
            Dim EMID As String
            EMID = Me.TVEMID.Nodes(e.Node.Parent.Index).Nodes(e.Node.Index).Text
            fIR56B.EmployeeBindingSource.Position = _
                                  fIR56B.EmployeeBindingSource.Find("EMID", EMID)
            Me.Focus()
        End If
    End Sub
End Class
