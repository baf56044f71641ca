Imports IR56B
Imports System.Reflection

' Base of the tests that drive the program's screens. Mono shows a message box as a form of its own:
' Closer closes it and keeps its text in Shown and its buttons in Buttons, and closes the report
' window that a save opens.
Public MustInherit Class FormTest
    Implements IDisposable

    Protected Shown As String = ""
    Protected Buttons As MessageBoxButtons
    Protected WithEvents Closer As New Timer With {.Interval = 100}

    Private Sub Closer_Tick() Handles Closer.Tick
        For Each f As Form In Application.OpenForms
            If f.GetType.Name = "MessageBoxForm" Then
                Shown = f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                Buttons = f.GetType.GetField("msgbox_buttons", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                f.Close()
                Exit For
            ElseIf TypeOf f Is fEmpeReport Then
                f.Close()
                Exit For
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Closer.Stop()
    End Sub

    ' What the user types, taken by the binding as on leaving the box.
    Protected Shared Sub Type(ByVal ParamArray boxes As Object())
        For i As Integer = 0 To boxes.Length - 1 Step 2
            boxes(i).Text = boxes(i + 1)
            boxes(i).DataBindings("Text").WriteValue()
        Next
    End Sub
End Class
