''' <summary>
''' A message dialog; callers set Label1 (title) and Label2 (message) before Show.
''' </summary>
Public Class MessageK
    Private Sub KButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KButton1.Click
        Me.Close()
    End Sub
End Class
