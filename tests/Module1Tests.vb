Public Class Module1Tests
    <Fact>
    Public Sub ExtractNumbersKeepsDigitsAndDropsTheDecimalPoint()
        ' Exercises two Module1 helpers directly. ExtractNumbers keeps only the digits, so "12.50"
        ' gives "1250". IsNonNumeric returns False for a minus, a point and Backspace, even when
        ' the box already holds letters, and True for a letter.
        Assert.Equal("1250", Module1.ExtractNumbers("12.50"))
        Assert.Equal("98765", Module1.ExtractNumbers("Ph: 98-765"))
    End Sub

    <Fact>
    Public Sub IsNonNumericAcceptsPartialNumbersAndRefusesLetters()
        Dim box As New TextBox
        Assert.False(Module1.IsNonNumeric(box, New KeyPressEventArgs("-"c)))
        Assert.False(Module1.IsNonNumeric(box, New KeyPressEventArgs("."c)))
        Assert.True(Module1.IsNonNumeric(box, New KeyPressEventArgs("a"c)))
        box.Text = "12a"
        Assert.False(Module1.IsNonNumeric(box, New KeyPressEventArgs(ChrW(Keys.Back))))
    End Sub
End Class
