''' <summary>
''' Sealed class whose Load handler is bound to the base class's Load event.
''' </summary>
Public NotInheritable Class Welcome

    Private Sub Welcome_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
