''' <summary>
''' The splash screen the application framework shows while MDI loads.
''' </summary>
Public Class Splash_form
End Class
