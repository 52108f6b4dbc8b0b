''' <summary>
''' Hidden again by MainFrm.SplashTimer_Tick.
''' </summary>
Public NotInheritable Class SplashScreenFrm

End Class
