''' <summary>
''' Clicking Command1 hides this window rather than closing it; text changes in RichTextBox1 are
''' handled but trigger no action.
''' </summary>
Friend Class Zhelp

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Hide()
    End Sub

    Private Sub RichTextBox1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RichTextBox1.TextChanged

    End Sub
End Class
