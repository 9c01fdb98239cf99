''' <summary>
''' Presses form buttons by name and inspects PictureBox1 afterwards: Button1 shows a stretched
''' image at the top-left corner, Button6 moves it right, and Button5 and Button4 grow and shrink
''' it.
''' </summary>
Public Class Exp76Tests
    Inherits FormTests(Of EXP7_6.Form1)

    Private Function Click(ByVal button As String) As PictureBox
        DirectCast(form.Controls.Find(button, True)(0), Button).PerformClick()
        Return DirectCast(form.Controls.Find("PictureBox1", True)(0), PictureBox)
    End Function

    <Fact>
    Public Sub Picture1ShowsRocketStretchedAtTheCorner()
        Dim picture = Click("Button1")
        Assert.NotNull(picture.Image)
        Assert.Equal(PictureBoxSizeMode.StretchImage, picture.SizeMode)
        Assert.Equal(New Rectangle(0, 0, 100, 100), picture.Bounds)
    End Sub

    <Fact>
    Public Sub MoveShowsEachStepAndEndsAtTheRightEdgeOfTheClientArea()
        Dim picture = Click("Button1")
        Dim paintedAt As New List(Of Integer)
        ' Recording Left at each paint means one repaint is required per one-pixel step: were the
        ' client area 300 wide, Left would end at 200 and paints at 0, 1, …, 200 would be
        ' expected.
        AddHandler picture.Paint, Sub() paintedAt.Add(picture.Left)
        Click("Button6")
        Assert.Equal(0, picture.Top)
        Assert.Equal(form.ClientSize.Width, picture.Right)
        Assert.Equal(Enumerable.Range(0, picture.Left + 1), paintedAt)
    End Sub

    <Fact>
    Public Sub GrowEndsAt200AndShrinkAt10()
        Assert.Equal(New Size(200, 200), Click("Button5").Size)
        Assert.Equal(New Size(10, 10), Click("Button4").Size)
    End Sub
End Class
