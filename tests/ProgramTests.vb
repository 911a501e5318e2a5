''' <summary>
''' The program's jobs, run as the program joins them: its own My.MyApplication and forms.
''' </summary>
Public Class ProgramTests

    <Fact>
    Public Sub StartShowsSplashThenMainformAndEndsWhenItCloses()
        Dim app As New FenreLia.My.MyApplication()
        Dim splashSeen As Boolean = False
        Dim mainSeen As Boolean = False
        Dim started As Integer = Environment.TickCount
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                If Environment.TickCount - started > 30000 Then timer.Stop() : Application.Exit()
                For Each f As Form In app.OpenForms
                    If TypeOf f Is FenreLia.js100Screen AndAlso f.Visible AndAlso Not mainSeen Then splashSeen = True
                    If TypeOf f Is FenreLia.mainform AndAlso f.Visible AndAlso app.SplashScreen Is Nothing Then
                        mainSeen = True
                        timer.Stop()
                        f.Close()
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        app.Run(New String() {})
        Assert.True(splashSeen, "the splash screen js100Screen was not shown")
        Assert.True(mainSeen, "the main window was not shown")
    End Sub

End Class
