Partial Public Class Form1
    Private Sub InitializeComponentPart7()
    End Sub
End Class
