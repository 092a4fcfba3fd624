''' <summary>
''' Drives the calculator form through its buttons and checks the display text, with one test method
''' per feature. Each Press call builds a fresh form, so no state carries between cases.
''' </summary>
Public Class Form1Tests
    ' Creates Form1 as the program does, shows it, clicks the buttons whose texts are given
    ' (separated by spaces) and returns what the display shows.
    Private Function Press(ByVal keys As String) As String
        Using f As New Calculator.Form1
            f.Show()
            ' Splitting drops empty entries, so Press("") clicks nothing and returns the starting
            ' display.
            For Each key As String In keys.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                For Each c As Control In f.Controls
                    ' Only the form's top-level controls are searched, and every button with
                    ' matching text is clicked.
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
        ' Expects left-to-right evaluation rather than precedence: (2+3)×4 gives 20.
        Assert.Equal("20", Press("2 + 3 × 4 ="))
        Assert.Equal("3", Press("5 - 3 + 1 ="))
        Assert.Equal("12", Press("8 ÷ 2 × 3 ="))
        Assert.Equal("7", Press("5 + 2 -"))
        ' A second operator in a row replaces the first, so the sum becomes 5 × 2, which gives 10.
        Assert.Equal("10", Press("5 + × 2 ="))
        Assert.Equal("8", Press("5 + 3 = ="))
        Assert.Equal("2", Press("5 × 0 = + 2 ="))
    End Sub

    <Fact>
    Public Sub SecondNumberTakesADecimalPoint()
        Assert.Equal("3.75", Press("1 . 5 × 2 . 5 ="))
    End Sub

    <Fact>
    Public Sub CClearsAll()
        Assert.Equal("0", Press("5 + 3 = C"))
        Assert.Equal("6", Press("5 + 3 = C 2 × 3 ="))
        Assert.Equal("2", Press("5 + C 2 ="))
        Assert.Equal("0.5", Press("1 . 5 C . 5"))
    End Sub

    <Fact>
    Public Sub CEClearsTheEntryOnly()
        Assert.Equal("0", Press("5 + 3 CE"))
        Assert.Equal("9", Press("5 + 3 CE 4 ="))
        Assert.Equal("9", Press("5 + CE 4 ="))
        Assert.Equal("2.5", Press("1 . 5 CE 2 . 5"))
    End Sub

    <Fact>
    Public Sub PercentCompletesThePendingOperation()
        ' Expected values: 200 × 10% is 200 × 0.1 = 20, ÷ gives 200 / 0.1 = 2000, + gives 200 + 20
        ' = 220, and - gives 200 - 20 = 180.
        Assert.Equal("20", Press("2 0 0 × 1 0 %"))
        Assert.Equal("2000", Press("2 0 0 ÷ 1 0 %"))
        Assert.Equal("220", Press("2 0 0 + 1 0 %"))
        Assert.Equal("180", Press("2 0 0 - 1 0 %"))
        Assert.Equal("25", Press("2 0 0 × 1 0 % + 5 ="))
        ' With no pending operation, percent leaves the entry unchanged.
        Assert.Equal("5", Press("5 %"))
    End Sub
End Class
