''' <summary>Closes what a test left open, so that the next one starts on a new process's state.</summary>
Public MustInherit Class BoardTest
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form In Application.OpenForms.Cast(Of Form)().Reverse().ToList()
            form.Close()
        Next
    End Sub

End Class
