''' <summary>
''' Help window form whose text-changed handler for RichTextBox1 is empty.
''' </summary>
Public Class helpform

    Private Sub RichTextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles RichTextBox1.TextChanged

    End Sub
End Class
