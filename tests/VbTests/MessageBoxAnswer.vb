<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module MessageBoxAnswer
    ' Under Mono a MessageBox is a form in Application.OpenForms: a timer on the test's thread
    ' reads it while it is shown and closes it with the given answer. Returns "title|text|buttons".
    Function Click(ByVal perform As Action, ByVal answer As DialogResult) As String
        Dim shown As String = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub(s, e)
                Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                If box Is Nothing Then Return
                timer.Stop()
                Dim text = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
                shown = box.Text & "|" & text & "|" & String.Join(" ", box.Controls.OfType(Of Button)().Select(Function(b) b.Text))
                box.DialogResult = answer
            End Sub
        timer.Start()
        perform()
        timer.Stop()
        Return shown
    End Function
End Module
