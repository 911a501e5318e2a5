''' <summary>
''' Main window that OnCreateMainForm opens after the splash screen; closing it ends the program.
''' </summary>
Public Class mainform

End Class
