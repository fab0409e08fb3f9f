Public Class Form11
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closed before it is disposed: under Mono a modal form only disposed leaves Form4 disabled.
        Me.Close()
        Me.Dispose()
    End Sub
End Class
