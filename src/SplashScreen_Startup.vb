''' <summary>
''' Empty class marked NotInheritable, so no subclass can derive from it.
''' </summary>
Public NotInheritable Class SplashScreen_Startup

End Class
