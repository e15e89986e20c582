''' <summary>
''' Form whose Load handler is empty, so loading it runs no code of its own.
''' </summary>
Public NotInheritable Class alice_start

    Private Sub alice_start_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub
End Class
