' Each test gets the program's Form1, shown, and disposed after the test.
Public MustInherit Class FormTests(Of TForm As {Form, New})
    Implements IDisposable

    Protected ReadOnly form As New TForm()

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub
End Class
