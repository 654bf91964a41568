''' <summary>
''' The form's load and text-change handlers are empty, so it adds no behaviour of its own.
''' </summary>
Public Class zhelp


    Private Sub zhelp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged

    End Sub
End Class
