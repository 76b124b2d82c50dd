''' <summary>
''' Declares the Write form; this code adds no handlers or members.
''' </summary>
Public Class Write
End Class
