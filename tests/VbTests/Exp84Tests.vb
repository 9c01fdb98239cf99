''' <summary>
''' Exercises the form's menu bar, toolbar and label context menu, judging each action by the Label1
''' and TextBox1 texts that Shown joins with a bar. Item reaches nested menu items by name, and
''' ClickToolbar raises the toolbar's item-clicked path. Exit commands are answered No through
''' MessageBoxAnswer, so the form survives to the next assertion.
''' </summary>
Public Class Exp84Tests
    Inherits FormTests(Of exp8_4.Form1)

    ' Mono's Items.Find does not look into drop-downs, so the path is walked item by item.
    Private Function Item(ByVal strip As String, ByVal ParamArray path As String()) As ToolStripItem
        ' The first name is looked up in the strip's own Items, and each later one among the
        ' drop-down items of the item found before it.
        Dim found = DirectCast(form.Controls.Find(strip, True)(0), ToolStrip).Items(path(0))
        For Each name In path.Skip(1)
            found = DirectCast(found, ToolStripMenuItem).DropDownItems(name)
        Next
        Return found
    End Function

    ' What a mouse click on a toolbar button raises (Mono's PerformClick raises only the button's Click).
    Private Sub ClickToolbar(ByVal button As String)
        Dim clicked = Item("ToolStrip1", button)
        ' OnItemClicked is protected, so reflection calls it on the item's Owner strip, which
        ' raises ItemClicked with that item as a real click would.
        GetType(ToolStrip).GetMethod("OnItemClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(clicked.Owner, {New ToolStripItemClickedEventArgs(clicked)})
    End Sub

    Private Function Shown() As String
        Return form.Controls.Find("Label1", True)(0).Text & "|" & form.Controls.Find("TextBox1", True)(0).Text
    End Function

    <Fact>
    Public Sub UpperAndLowerCaseLeaveExactlyTheOtherItemEnabled()
        Dim upper = Item("MenuStrip1", "顯示ToolStripMenuItem", "大寫字母BToolStripMenuItem")
        Dim lower = Item("MenuStrip1", "顯示ToolStripMenuItem", "小寫字母SToolStripMenuItem")
        upper.PerformClick()
        Assert.Equal("顯示大寫文字|ABCDEFGHIJK....", Shown())
        ' Each case item disables itself and enables the other, so only the opposite choice stays
        ' clickable.
        Assert.False(upper.Enabled)
        Assert.True(lower.Enabled)
        lower.PerformClick()
        Assert.Equal("顯示小寫文字|abcdefghijk....", Shown())
        Assert.True(upper.Enabled)
        Assert.False(lower.Enabled)
    End Sub

    <Fact>
    Public Sub ChineseShowsThenEmptiesAndTogglesItsCheck()
        Dim chinese = DirectCast(Item("MenuStrip1", "顯示ToolStripMenuItem", "中文字ToolStripMenuItem"), ToolStripMenuItem)
        chinese.PerformClick()
        Assert.Equal("顯示中文字|甲乙丙丁戊己....", Shown())
        ' The first click fills both controls yet leaves the item unchecked; the second empties
        ' both, leaving just the bar, and checks it.
        Assert.False(chinese.Checked)
        chinese.PerformClick()
        Assert.Equal("|", Shown())
        Assert.True(chinese.Checked)
    End Sub

    <Fact>
    Public Sub RootsShowTheirSamples()
        Item("MenuStrip1", "顯示ToolStripMenuItem", "字根ToolStripMenuItem", "注音符號ToolStripMenuItem").PerformClick()
        Assert.Equal("顯示注音符號|ㄅㄆㄇㄈㄉㄊ....", Shown())
        Item("MenuStrip1", "顯示ToolStripMenuItem", "字根ToolStripMenuItem", "倉頡碼ToolStripMenuItem").PerformClick()
        Assert.Equal("顯示倉頡碼|日月金木水火土竹戈十...", Shown())
    End Sub

    <Fact>
    Public Sub ExitAnsweredNoLeavesTheWindowOpen()
        ' The Item lookup runs when the delegate is built, before MessageBoxAnswer starts its
        ' timer; answering No must leave the form visible.
        Assert.Equal("exit|Do you want to exit?|Yes No", MessageBoxAnswer.Click(AddressOf Item("MenuStrip1", "顯示ToolStripMenuItem", "結束XToolStripMenuItem").PerformClick, DialogResult.No))
        Assert.True(form.Visible)
    End Sub

    <Fact>
    Public Sub ToolbarButtonsRunTheMenuItemsTheyAreNamedFor()
        ClickToolbar("ToolStripButton1")
        Assert.Equal("顯示大寫文字|ABCDEFGHIJK....", Shown())
        ClickToolbar("ToolStripButton2")
        Assert.Equal("顯示小寫文字|abcdefghijk....", Shown())
        ClickToolbar("ToolStripButton3")
        Assert.Equal("顯示中文字|甲乙丙丁戊己....", Shown())
        ' Buttons 1 to 3 match upper case, lower case and Chinese, and button 4 asks the same exit
        ' question as the menu.
        Assert.Equal("exit|Do you want to exit?|Yes No", MessageBoxAnswer.Click(Sub() ClickToolbar("ToolStripButton4"), DialogResult.No))
    End Sub

    <Theory>
    <InlineData("紅色ToolStripMenuItem", "Red")>
    <InlineData("藍色ToolStripMenuItem", "Blue")>
    <InlineData("黃色ToolStripMenuItem", "Yellow")>
    <InlineData("黑色ToolStripMenuItem", "Black")>
    Public Sub ContextMenuColoursLabelAndTextBox(ByVal name As String, ByVal colour As String)
        Dim label = form.Controls.Find("Label1", True)(0)
        Dim box = form.Controls.Find("TextBox1", True)(0)
        ' Each colour item in Label1's context menu recolours both Label1 and TextBox1 with the
        ' named colour.
        label.ContextMenuStrip.Items(name).PerformClick()
        Assert.Equal(Color.FromName(colour), label.ForeColor)
        Assert.Equal(Color.FromName(colour), box.ForeColor)
    End Sub
End Class
