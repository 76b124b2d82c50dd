''' <summary>
''' Declares the Tutorial form; this code adds no handlers or members.
''' </summary>
Public Class Tutorial
End Class
