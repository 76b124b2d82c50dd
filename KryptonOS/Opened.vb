''' <summary>
''' Declares the Opened form; this code adds no handlers or members.
''' </summary>
Public Class Opened
End Class
