<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.顯示ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.大寫字母BToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.小寫字母SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.中文字ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.字根ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.結束XToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.關於ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.注音符號ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.倉頡碼ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.紅色ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.藍色ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.黃色ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.黑色ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.顯示ToolStripMenuItem, Me.關於ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(372, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '顯示ToolStripMenuItem
        '
        Me.顯示ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.大寫字母BToolStripMenuItem, Me.小寫字母SToolStripMenuItem, Me.ToolStripMenuItem1, Me.中文字ToolStripMenuItem, Me.字根ToolStripMenuItem, Me.ToolStripMenuItem2, Me.結束XToolStripMenuItem})
        Me.顯示ToolStripMenuItem.Name = "顯示ToolStripMenuItem"
        Me.顯示ToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.顯示ToolStripMenuItem.Text = "顯示(&F)"
        '
        '大寫字母BToolStripMenuItem
        '
        Me.大寫字母BToolStripMenuItem.Name = "大寫字母BToolStripMenuItem"
        Me.大寫字母BToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.大寫字母BToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.大寫字母BToolStripMenuItem.Text = "大寫字母(&B)"
        '
        '小寫字母SToolStripMenuItem
        '
        Me.小寫字母SToolStripMenuItem.Enabled = False
        Me.小寫字母SToolStripMenuItem.Name = "小寫字母SToolStripMenuItem"
        Me.小寫字母SToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.小寫字母SToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.小寫字母SToolStripMenuItem.Text = "小寫字母(&S)"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(168, 6)
        '
        '中文字ToolStripMenuItem
        '
        Me.中文字ToolStripMenuItem.Checked = True
        Me.中文字ToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.中文字ToolStripMenuItem.Name = "中文字ToolStripMenuItem"
        Me.中文字ToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.中文字ToolStripMenuItem.Text = "中文字"
        '
        '字根ToolStripMenuItem
        '
        Me.字根ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.注音符號ToolStripMenuItem, Me.倉頡碼ToolStripMenuItem})
        Me.字根ToolStripMenuItem.Name = "字根ToolStripMenuItem"
        Me.字根ToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.字根ToolStripMenuItem.Text = "字根"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(168, 6)
        '
        '結束XToolStripMenuItem
        '
        Me.結束XToolStripMenuItem.Name = "結束XToolStripMenuItem"
        Me.結束XToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.結束XToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.結束XToolStripMenuItem.Text = "結束(&X)"
        '
        '關於ToolStripMenuItem
        '
        Me.關於ToolStripMenuItem.Name = "關於ToolStripMenuItem"
        Me.關於ToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.關於ToolStripMenuItem.Text = "關於(&A)"
        '
        '注音符號ToolStripMenuItem
        '
        Me.注音符號ToolStripMenuItem.Name = "注音符號ToolStripMenuItem"
        Me.注音符號ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.注音符號ToolStripMenuItem.Text = "注音符號"
        '
        '倉頡碼ToolStripMenuItem
        '
        Me.倉頡碼ToolStripMenuItem.Name = "倉頡碼ToolStripMenuItem"
        Me.倉頡碼ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.倉頡碼ToolStripMenuItem.Text = "倉頡碼"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Label1.Location = New System.Drawing.Point(12, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Label1"
        '
        'TextBox1
        '
        Me.TextBox1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.TextBox1.Location = New System.Drawing.Point(12, 78)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(348, 220)
        Me.TextBox1.TabIndex = 2
        '
        'ToolStrip1
        '
        Me.ToolStrip1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton4})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(372, 25)
        Me.ToolStrip1.TabIndex = 3
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "大寫字母"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "小寫字母"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "中文字"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "結束"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.紅色ToolStripMenuItem, Me.藍色ToolStripMenuItem, Me.黃色ToolStripMenuItem, Me.黑色ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(95, 92)
        '
        '紅色ToolStripMenuItem
        '
        Me.紅色ToolStripMenuItem.Name = "紅色ToolStripMenuItem"
        Me.紅色ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.紅色ToolStripMenuItem.Text = "紅色"
        '
        '藍色ToolStripMenuItem
        '
        Me.藍色ToolStripMenuItem.Name = "藍色ToolStripMenuItem"
        Me.藍色ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.藍色ToolStripMenuItem.Text = "藍色"
        '
        '黃色ToolStripMenuItem
        '
        Me.黃色ToolStripMenuItem.Name = "黃色ToolStripMenuItem"
        Me.黃色ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.黃色ToolStripMenuItem.Text = "黃色"
        '
        '黑色ToolStripMenuItem
        '
        Me.黑色ToolStripMenuItem.Name = "黑色ToolStripMenuItem"
        Me.黑色ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.黑色ToolStripMenuItem.Text = "黑色"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(372, 310)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 顯示ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 大寫字母BToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 小寫字母SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 中文字ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 字根ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 結束XToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 關於ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 注音符號ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 倉頡碼ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 紅色ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 藍色ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 黃色ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 黑色ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
