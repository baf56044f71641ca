Imports IR56B

' The rules of DBValidat that the employer screen (J6) and the employee screen (J7) rest on.
Public Class DBValidatTests
    Inherits FormTest

    <Fact>
    Public Sub CheckDateAcceptsRealDaysOnly()
        ' 2024 is a leap year, so 29 February passes, while 31 April, month 13 and a seven-digit
        ' string fail.
        Assert.True(DBValidat.Check_Date("29022024"))
        Assert.False(DBValidat.Check_Date("31042024"))
        Assert.False(DBValidat.Check_Date("01132024"))
        Assert.False(DBValidat.Check_Date("0101202"))
    End Sub

    <Fact>
    Public Sub CheckHKIDWantsTheRightCheckDigit()
        ' For A123456 only 3 is the check digit; an empty digit and a too-short number both fail.
        Assert.True(DBValidat.Check_HK_ID("A123456", "3"))
        Assert.False(DBValidat.Check_HK_ID("A123456", "4"))
        Assert.False(DBValidat.Check_HK_ID("A123456", ""))
        Assert.False(DBValidat.Check_HK_ID("12345", "6"))
    End Sub

    <Fact>
    Public Sub InfoMessageOffersYesAndNo()
        ' The message box is modal, so the timer must already be running before the call for it to
        ' close the box and record its buttons.
        Closer.Start()
        DBValidat.Msginfo("X")
        Assert.Equal(MessageBoxButtons.YesNo, Buttons)
    End Sub

    <Fact>
    Public Sub CheckBRNPadsAndAcceptsTheCheckDigit()
        Dim good As String = "12345676"
        Assert.True(DBValidat.Check_BRN(good))
        ' Check_BRN changes its argument: a good eight-digit number is left as it is, and a
        ' seven-digit one gains a leading zero.
        Assert.Equal("12345676", good)
        Dim padded As String = "1234561"
        ' 01234561: 0+1+4+9+24+35+48 = 121 -> last digit 1.
        Assert.True(DBValidat.Check_BRN(padded))
        Assert.Equal("01234561", padded)
    End Sub

End Class
