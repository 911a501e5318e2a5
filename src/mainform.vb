''' <summary>
''' Main window that OnCreateMainForm opens after the splash screen; closing it ends the program.
''' Its Help menu item opens the help window HelpForm1.
''' </summary>
Public Class mainform

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        HelpForm1.Show()
    End Sub

End Class
