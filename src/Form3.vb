''' <summary>
''' Declares the Form3 window class; its only method here has an empty body.
''' </summary>
Public Class Form3

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
