''' <summary>
''' Help window whose read-only text is loaded from resources in InitializeComponent.
''' </summary>
Public Class HelpForm1

    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
