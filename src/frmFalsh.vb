''' <summary>
''' Handles its base class's Load event with an empty handler, so loading runs no extra code.
''' </summary>
Public Class frmFalsh

    Private Sub frmFalsh_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
