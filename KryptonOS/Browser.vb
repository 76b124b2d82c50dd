''' <summary>
''' Navigates the WebBrowser to the address typed in the box, either from the button or from Enter
''' in the box; both routes go through Go, so a blank or all-space address is ignored either way.
''' </summary>
Public Class Browser
    ''' <summary>
    ''' Navigates to the trimmed address; an empty address does nothing.
    ''' </summary>
    Private Sub Go()
        Dim address As String = TextBox1.Text.Trim()
        If address <> "" Then WebBrowser1.Navigate(address)
    End Sub

    Private Sub KButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KButton1.Click
        Go()
    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Marks the key as handled so Enter is not also passed on to the text box.
            e.SuppressKeyPress = True
            Go()
        End If
    End Sub
End Class
