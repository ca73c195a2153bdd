''' <summary>
''' Startup form of the application run; its body declares no members.
''' </summary>
Public Class MainForm

End Class
