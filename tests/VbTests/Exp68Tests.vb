''' <summary>
''' Sets the form's five check boxes, clicks Button1 and reads TextBox1 to pin down which style each
''' box controls, then checks that a click with every box cleared undoes them all.
''' </summary>
Public Class Exp68Tests
    Inherits FormTests(Of exp6_8.Form1)

    Private Function Press(ByVal ParamArray checkedBoxes As Integer()) As TextBox
        For i = 1 To 5
            ' Box i is checked exactly when i is among the arguments, so Press() with no arguments
            ' clears all five.
            DirectCast(form.Controls.Find("CheckBox" & i, True)(0), CheckBox).Checked = checkedBoxes.Contains(i)
        Next
        DirectCast(form.Controls.Find("Button1", True)(0), Button).PerformClick()
        Return DirectCast(form.Controls.Find("TextBox1", True)(0), TextBox)
    End Function

    <Fact>
    Public Sub Button1AppliesTheCheckedStylesAndClearedBoxesUndoThem()
        Dim box = Press(1, 2, 3, 4, 5)
        Assert.Equal(Color.Red, box.ForeColor)
        Assert.Equal(Color.Blue, box.BackColor)
        Assert.Equal(HorizontalAlignment.Center, box.TextAlign)
        Assert.Equal(FontStyle.Bold, box.Font.Style)
        Assert.Equal(20.0F, box.Font.Size)
        Press()
        Assert.Equal(Color.Black, box.ForeColor)
        Assert.Equal(Color.White, box.BackColor)
        Assert.Equal(HorizontalAlignment.Left, box.TextAlign)
        Assert.Equal(FontStyle.Regular, box.Font.Style)
        Assert.Equal(9.0F, box.Font.Size)
    End Sub

    ''' <summary>
    ''' Box 4 alone gives bold at 9 points and box 5 alone gives regular at 20, so bold and the
    ''' larger size are switched separately.
    ''' </summary>
    <Theory>
    <InlineData(4, FontStyle.Bold, 9.0F)>
    <InlineData(5, FontStyle.Regular, 20.0F)>
    Public Sub BoldAndSizeAreChosenApart(ByVal box As Integer, ByVal style As FontStyle, ByVal size As Single)
        Dim font = Press(box).Font
        Assert.Equal(style, font.Style)
        Assert.Equal(size, font.Size)
    End Sub
End Class
