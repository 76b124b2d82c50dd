Public Class NotFound
    ''' <summary>
    ''' drag is True only between MouseDown and MouseUp on ToolStripButton2, and mousex and mousey
    ''' hold the cursor's offset from the form's top-left corner at the moment the drag began.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub KButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub TroubleshootToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MessageK.Show()
    End Sub
    Private Sub KButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KButton1.Click
        Me.Close()
    End Sub
    Private Sub NotFound_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Background mode lets the form finish loading while the alert sound plays.
        My.Computer.Audio.Play(My.Resources.Computer_Error_Alert_SoundBible_com_783113881, AudioPlayMode.Background)
    End Sub
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click

    End Sub
    Private Sub ToolStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ToolStrip1.ItemClicked

    End Sub
    Private Sub ToolStripButton2_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton2.MouseDown
        drag = True 'Sets drag to true
        ' The offset is measured in screen coordinates, so with the cursor at X=500 and the form's
        ' Left at 300, mousex becomes 200.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub
    Private Sub ToolStripButton2_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton2.MouseMove
        If drag Then 'Checks if the drag is set to true (Mouse button down)
            ' Subtracting the stored offset keeps the grab point under the cursor, so if the
            ' cursor moves to X=550 with mousex 200, Left becomes 350.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey 'Sets the Y axis of the form
            Me.Left = Windows.Forms.Cursor.Position.X - mousex 'Sets the X axis of the form
        End If
    End Sub
    Private Sub ToolStripButton2_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton2.MouseUp
        drag = False
        ' Ending a drag shows the recenter button, and clicking that button hides it again once
        ' the form is centered.
        ToolStripButton3.Visible = True
    End Sub
    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint

    End Sub
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub
    Private Sub ExitToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem1.Click
        Me.Close()
    End Sub
    Private Sub KButton2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KButton2.Click
        ' Desktop's Timer2 is enabled and visual styles are switched on for client and non-client
        ' areas before this form closes.
        Desktop.Timer2.Enabled = True
        System.Windows.Forms.Application.VisualStyleState = System.Windows.Forms.VisualStyles.VisualStyleState.ClientAndNonClientAreasEnabled
        System.Windows.Forms.Application.EnableVisualStyles()
        Me.Close()
        ' Close has already been requested above, so this message box appears as the form is
        ' closing.
        MsgBox("Windows Error: The program 'KryptonOS' is allocating maximum memory for the framework that is running in the background. Please close the application to prevent Windows from crashing.", MsgBoxStyle.Critical, "Visual Studio 2010")
    End Sub
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' This undoes any drag by moving the form back to the middle of the screen.
        Me.CenterToScreen()
        ToolStripButton3.Visible = False
    End Sub
End Class
