''' <summary>
''' Closes every message box that the code under test opens and keeps its caption, so a modal
''' MsgBox does not hang the test.
''' </summary>
Friend Class MessageBoxCatcher
    Implements IDisposable

    Public ReadOnly Captions As New List(Of String)
    Private WithEvents Ticker As New Timer With {.Interval = 100}

    Public Sub New()
        Ticker.Start()
    End Sub

    Private Sub Ticker_Tick(sender As Object, e As EventArgs) Handles Ticker.Tick
        For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name.Contains("MessageBox")).ToList()
            Captions.Add(box.Text)
            box.Close()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Ticker.Dispose()
    End Sub

End Class
