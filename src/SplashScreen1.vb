''' <summary>
''' Defines a class that cannot be inherited and declares no members of its own.
''' </summary>
Public NotInheritable Class SplashScreen1


End Class
