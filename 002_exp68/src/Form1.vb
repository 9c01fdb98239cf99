''' <summary>
''' On each Button1 click, restyles TextBox1 from five check boxes. Every property is reassigned on
''' both branches, so unchecking a box restores its plain setting.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If CheckBox1.Checked Then
            TextBox1.ForeColor = Color.Red
        Else
            TextBox1.ForeColor = Color.Black
        End If
        If CheckBox2.Checked Then
            TextBox1.BackColor = Color.Blue
        Else
            TextBox1.BackColor = Color.White
        End If
        If CheckBox3.Checked Then
            TextBox1.TextAlign = HorizontalAlignment.Center
        Else
            TextBox1.TextAlign = HorizontalAlignment.Left
        End If
        ' CheckBox4 chooses bold or regular and CheckBox5 chooses 20 or 9 points. For example, box
        ' 4 checked and box 5 unchecked gives bold 9-point.
        If CheckBox4.Checked Then
            If CheckBox5.Checked Then
                ' Each branch builds a new Font object instead of changing the existing one.
                TextBox1.Font = New Font("新細明體", 20, FontStyle.Bold)
            Else
                TextBox1.Font = New Font("新細明體", 9, FontStyle.Bold)
            End If
        Else
            If CheckBox5.Checked Then
                TextBox1.Font = New Font("新細明體", 20, FontStyle.Regular)
            Else
                TextBox1.Font = New Font("新細明體", 9, FontStyle.Regular)
            End If
        End If

    End Sub
End Class
