Public Class Terminal
    ''' <summary>
    ''' Enter runs the trimmed line: a program's name opens that program, as the menus do; any
    ''' other word is not found. An empty line does nothing.
    ''' </summary>
    Private Sub TextBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2.KeyDown
        If e.KeyCode <> Keys.Enter Then Return
        e.SuppressKeyPress = True
        Dim line As String = TextBox2.Text.Trim()
        If line = "" Then Return
        TextBox1.AppendText("> " & line & vbCrLf)
        Select Case line.ToLower()
            Case "write"
                Write.Show()
            Case "browser"
                Browser.Show()
            Case "wallpaper"
                Wallpaper.Show()
            Case Else
                TextBox1.AppendText("Could not find: " & line & vbCrLf)
        End Select
        TextBox2.Clear()
    End Sub
End Class
