''' <summary>
''' Startup splash screen set by OnCreateSplashScreen; all its content comes from the designer
''' partial.
''' </summary>
Public NotInheritable Class js100Screen

    Private Sub js100Screen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load


    End Sub

    Private Sub Version_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

End Class
