Public Class Form1Tests
    ' Creates Form1 as the program does, shows it, clicks the buttons whose texts are given
    ' (separated by spaces) and returns what the display shows.
    Private Function Press(ByVal keys As String) As String
        Using f As New Calculator.Form1
            f.Show()
            For Each key As String In keys.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                For Each c As Control In f.Controls
                    If TypeOf c Is Button AndAlso c.Text = key Then CType(c, Button).PerformClick()
                Next
            Next
            Return f.Controls("Label1").Text
        End Using
    End Function

    <Fact>
    Public Sub StartsAtZeroAndTakesDigitsAndOneDecimalPoint()
        Assert.Equal("0", Press(""))
        Assert.Equal("123", Press("1 2 3"))
        Assert.Equal("0.5", Press("0 0 . . 5"))
        Assert.Equal("0.5", Press(". 5"))
    End Sub

    <Fact>
    Public Sub OperatorsCompleteThePendingOperation()
        Assert.Equal("20", Press("2 + 3 × 4 ="))
        Assert.Equal("3", Press("5 - 3 + 1 ="))
        Assert.Equal("12", Press("8 ÷ 2 × 3 ="))
        Assert.Equal("7", Press("5 + 2 -"))
        Assert.Equal("10", Press("5 + × 2 ="))
        Assert.Equal("8", Press("5 + 3 = ="))
    End Sub

    <Fact>
    Public Sub SecondNumberTakesADecimalPoint()
        Assert.Equal("3.75", Press("1 . 5 × 2 . 5 ="))
    End Sub
End Class
