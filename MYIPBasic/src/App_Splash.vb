''' <summary>
''' Declares no members, so it adds no behaviour of its own.
''' </summary>
Public Class App_Splash

End Class
