''' <summary>
''' Declares the splash window's class, with no members or handlers.
''' </summary>
Public Class Splash
End Class
