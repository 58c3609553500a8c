Namespace ValvoRo
Public Class Form3

    ''' <summary>
    ''' The handler is empty, so edits in RichTextBox1 trigger nothing.
    ''' </summary>
    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged

    End Sub
End Class
End Namespace
