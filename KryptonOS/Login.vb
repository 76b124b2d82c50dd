''' <summary>
''' Shown at start and by the lock icon; logging in shows the taskbar and the desktop icons.
''' </summary>
Public Class Login
    Private Sub KButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KButton1.Click
        Desktop.ToolStrip1.Visible = True
        Desktop.PictureBox1.Visible = True
        Desktop.PictureBox5.Visible = True
        Desktop.PictureBox3.Visible = True
        Me.Close()
    End Sub
End Class
