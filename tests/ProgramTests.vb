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
                ' A 30-second cap stops polling and exits the loop, so Run returns and the asserts
                ' fail instead of the test hanging.
                If Environment.TickCount - started > 30000 Then timer.Stop() : Application.Exit()
                For Each f As Form In app.OpenForms
                    ' The splash only counts if seen before the main window, so the order is
                    ' checked.
                    If TypeOf f Is FenreLia.js100Screen AndAlso f.Visible AndAlso Not mainSeen Then splashSeen = True
                    ' The main window is accepted only once SplashScreen is Nothing, which the
                    ' application framework sets after it hides the splash; closing it then ends
                    ' Run.
                    If TypeOf f Is FenreLia.mainform AndAlso f.Visible AndAlso app.SplashScreen Is Nothing Then
                        mainSeen = True
                        timer.Stop()
                        f.Close()
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        ' Run blocks here until the message loop ends, with the timer polling it every 50 ms.
        app.Run(New String() {})
        Assert.True(splashSeen, "the splash screen js100Screen was not shown")
        Assert.True(mainSeen, "the main window was not shown")
    End Sub

    <Fact>
    Public Sub HelpMenuOpensReadOnlyHelpTextAgainAfterItCloses()
        Dim main As New FenreLia.mainform()
        main.Show()
        Try
            Dim helpText As String = New System.ComponentModel.ComponentResourceManager(GetType(FenreLia.HelpForm1)).GetString("RichTextBox1.Text")
            ' The second click checks that the help window opens again after being closed.
            For Each click As Integer In {1, 2}
                main.HelpToolStripMenuItem.PerformClick()
                ' Single throws if no HelpForm1, or more than one, is open.
                Dim help As FenreLia.HelpForm1 = Application.OpenForms.OfType(Of FenreLia.HelpForm1)().Single()
                Assert.True(help.Visible, "click " & click & " did not show the help window")
                Assert.Equal(helpText, help.RichTextBox1.Text)
                Assert.True(help.RichTextBox1.Lines.Length > 1)
                Assert.True(help.RichTextBox1.ReadOnly)
                help.Close()
            Next
        Finally
            main.Close()
        End Try
    End Sub

End Class
