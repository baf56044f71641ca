''' <summary>
''' Shown while the database is prepared. On load it creates employer and employee table adapters
''' and copies the first employer row's EmprReturnYear into My.Settings.RYear, so at least one
''' employer row is expected. It then starts a timer. The first tick runs ReOrderSheetNo with the
''' employee adapter. The form closes once the progress bar reaches its maximum, and closing
''' releases both adapters' connections.
''' </summary>
Public Class fProcess
    ''' <summary>
    ''' 0 until the work starts, then 1, so later ticks do not call ReOrderSheetNo again.
    ''' </summary>
    Private WorkProcess As Integer
    Private EmprTA As ir56bDSTableAdapters.EmployerTableAdapter
    Private EmpeTA As ir56bDSTableAdapters.EmployeeTableAdapter
    ''' <summary>
    ''' The adapters exist only after Load, so this handler relies on Load having run.
    ''' </summary>
    Private Sub fProcess_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Me.EmprTA.Connection.Close()
        Me.EmprTA.Connection.Dispose()
        Me.EmprTA.Dispose()
        Me.EmpeTA.Connection.Close()
        Me.EmpeTA.Connection.Dispose()
        Me.EmpeTA.Dispose()
    End Sub

    Private Sub fProcess_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim EmprData As ir56bDS.EmployerDataTable
        If CheckedLargeFont = True Then
            Dim UpWidth As Integer = Me.Size.Width
            Dim UpHeigth As Integer = Me.Size.Height
            Me.Font = New Font(Me.Font.FontFamily, 12, FontStyle.Bold)
            Me.Location = New Point( _
                    WinLocationX(UpWidth, Me.Size.Width, Me.Location.X), _
                    WinLocationX(UpHeigth, Me.Size.Height, Me.Location.Y))
        End If
        EmprData = New ir56bDS.EmployerDataTable
        Me.EmprTA = New ir56bDSTableAdapters.EmployerTableAdapter()
        Me.EmpeTA = New ir56bDSTableAdapters.EmployeeTableAdapter()
        Me.Font = New Font(Me.Font, FontStyle.Regular)
        Me.Text = "IR56B資料庫"
        Me.Label1.Text = "資料庫預備中‧‧‧‧"
        Me.EmprTA.Fill(EmprData)
        My.Settings.RYear = EmprData.Rows(0).Item("EmprReturnYear").ToString
        EmprData.Dispose()
        WorkProcess = 0
        ProBar.Value = 0
        ProTimer.Enabled = True
    End Sub

    Private Sub ProTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProTimer.Tick
        If ProBar.Value < ProBar.Maximum Then
            If WorkProcess = 0 Then
                WorkProcess = 1
                Me.Cursor = Cursors.WaitCursor
                Me.TopMost = False
                ReOrderSheetNo(Me.EmpeTA)
            End If
        Else
            ' The timer is stopped before closing so no further tick fires during shutdown.
            ProTimer.Enabled = False
            Me.Close()
        End If
    End Sub

   
End Class
