' Holds shared counters and small message helpers: MsgBox wrappers for information, XML reader
' errors, plain text and critical errors, plus a console writer.
Imports System.Data.OleDb
Imports System.Xml

Partial Module DBValidat

    Public CrCnt As Integer = 0 'count variable used to calculate the number of records
    Public cntIncome As Double = 0.0 'count variable for summation of income

    Public strNullName As String = ""

    Public Sub Msginfo(ByVal inMsg As String)
        ' Yes and No buttons are shown, but the answer is discarded.
        MsgBox(inMsg, vbInformation Or vbYesNo, "DORLENEX InfoBox")

    End Sub

    Public Sub ShowError(ByVal reader As XmlReader)
        Dim msg As String = "XML error: " + reader.Name
        MsgBox(msg)
    End Sub

    Public Sub ShowGeneric(ByVal msg As String)
        MsgBox(msg)
    End Sub

    Public Sub ShowGenericError(ByVal msg As String)
        MsgBox(msg, MsgBoxStyle.Critical, "Error")
    End Sub

    Public Sub Generic_Prin(ByRef strMsg As String)
        Console.WriteLine(strMsg)
    End Sub

End Module
