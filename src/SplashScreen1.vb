''' <summary>
''' The splash screen that Login's SplashScreenManager shows while the program starts.
''' </summary>
Public Class SplashScreen1

End Class
