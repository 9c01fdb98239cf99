''' <summary>
''' Shows a caption in Label1 and a matching sample string in TextBox1 when a menu or toolbar item
''' is clicked, and recolors both controls together. The uppercase and lowercase handlers each
''' disable their own item and enable the other, so after either one runs only the opposite choice
''' can be clicked. Toolbar buttons reuse the menu handlers by matching their text.
''' </summary>
Public Class Form1
    Private Sub 大寫字母BToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 大寫字母BToolStripMenuItem.Click
        Label1.Text = "顯示大寫文字"
        TextBox1.Text = "ABCDEFGHIJK...."
        大寫字母BToolStripMenuItem.Enabled = False
        小寫字母SToolStripMenuItem.Enabled = True
    End Sub

    Private Sub 小寫字母SToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 小寫字母SToolStripMenuItem.Click
        Label1.Text = "顯示小寫文字"
        TextBox1.Text = "abcdefghijk...."
        大寫字母BToolStripMenuItem.Enabled = True
        小寫字母SToolStripMenuItem.Enabled = False
    End Sub

    Private Sub 中文字ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 中文字ToolStripMenuItem.Click
        ' The branch reads the Checked state before this click and then flips it. Starting
        ' checked, the first click shows the Chinese sample and unchecks the item, and a second
        ' click clears both controls and checks it again.
        If 中文字ToolStripMenuItem.Checked Then
            Label1.Text = "顯示中文字"
            TextBox1.Text = "甲乙丙丁戊己...."
            中文字ToolStripMenuItem.Checked = False
        Else
            Label1.Text = ""
            TextBox1.Text = ""
            中文字ToolStripMenuItem.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' This handler and the next leave the Enabled state of the uppercase and lowercase items as it
    ''' was.
    ''' </summary>
    Private Sub 注音符號ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 注音符號ToolStripMenuItem.Click
        Label1.Text = "顯示注音符號"
        TextBox1.Text = "ㄅㄆㄇㄈㄉㄊ...."
    End Sub

    Private Sub 倉頡碼ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 倉頡碼ToolStripMenuItem.Click
        Label1.Text = "顯示倉頡碼"
        TextBox1.Text = "日月金木水火土竹戈十..."
    End Sub

    Private Sub 結束XToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 結束XToolStripMenuItem.Click
        ' Only a Yes answer calls Application.Exit. No closes the dialog and leaves the form open.
        If MessageBox.Show("Do you want to exit?", "exit", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Application.Exit()
        End If
    End Sub

    Private Sub ToolStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ToolStrip1.ItemClicked
        ' Matching uses the exact button text, so any other text, such as 注音符號, matches no case
        ' and does nothing. The handlers called here don't read sender or e, so passing the
        ' toolbar's arguments is harmless.
        Select Case e.ClickedItem.Text
            Case "大寫字母"
                大寫字母BToolStripMenuItem_Click(sender, e)
            Case "小寫字母"
                小寫字母SToolStripMenuItem_Click(sender, e)
            Case "中文字"
                中文字ToolStripMenuItem_Click(sender, e)
            Case "結束"
                結束XToolStripMenuItem_Click(sender, e)
        End Select
    End Sub

    ''' <summary>
    ''' Each color handler sets the label and the text box to the same color, so the two always
    ''' match after a color is chosen.
    ''' </summary>
    Private Sub 紅色ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 紅色ToolStripMenuItem.Click
        Label1.ForeColor = Color.Red
        TextBox1.ForeColor = Color.Red
    End Sub
    Private Sub 藍色ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 藍色ToolStripMenuItem.Click
        Label1.ForeColor = Color.Blue
        TextBox1.ForeColor = Color.Blue
    End Sub
    Private Sub 黃色ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 黃色ToolStripMenuItem.Click
        Label1.ForeColor = Color.Yellow
        TextBox1.ForeColor = Color.Yellow
    End Sub
    Private Sub 黑色ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 黑色ToolStripMenuItem.Click
        Label1.ForeColor = Color.Black
        TextBox1.ForeColor = Color.Black
    End Sub
End Class
