''' <summary>
''' Shows an icon stretched to a 100-pixel square at the top left, which other buttons slide along
''' the top edge or resize as a square.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The relative path is resolved against the current working directory, and the file stays
        ' locked while the image is shown.
        If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
        PictureBox1.Image = Image.FromFile("ROCKET.ICO")
        PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox1.Size = New Size(100, 100)
        PictureBox1.Location = New Point(0, 0)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim i As Integer
        ' Stops with the right edges aligned: a 300-pixel client and a 100-pixel box give i from 0
        ' to 200.
        For i = 0 To Me.ClientSize.Width - PictureBox1.Size.Width
            PictureBox1.Location = New Point(i, 0)
            ' Repainting each step shows the motion while the loop holds the UI thread.
            Me.Refresh()
            PictureBox1.Update()
        Next
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim i As Integer
        ' Ends at a 200-pixel square.
        For i = 10 To 200
            PictureBox1.Size = New Size(i, i)
        Next
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim i As Integer
        ' Step -1 counts down to a 10-pixel square.
        For i = 200 To 10 Step -1
            PictureBox1.Size = New Size(i, i)
        Next
    End Sub
End Class
