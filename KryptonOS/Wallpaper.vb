''' <summary>
''' Lets the user pick the desktop's background picture and its layout, and move this window by
''' dragging a toolbar button. Each picture click shows the Loading dialog, then sets a display name
''' in Label2 and a short code in TextBox1 and the caption, puts a resource image on
''' Desktop.BackgroundImage, saves My.Settings and closes Loading. The drag, mousex and mousey
''' fields are shared by the three mouse handlers of ToolStripButton2: MouseDown records where the
''' window was grabbed, MouseMove follows the cursor while dragging, and MouseUp ends the drag and
''' shows the recenter button. The KButton2 to KButton4 handlers change only how the Desktop image
''' is laid out.
''' </summary>
Public Class Wallpaper
    ''' <summary>
    ''' True only between a MouseDown and the next MouseUp on ToolStripButton2, so MouseMove moves
    ''' the window only while the button is held.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' Offset of the cursor from the window's left edge at the moment of the press, in screen
    ''' pixels; mousey is the same for the top edge.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub ToolStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ToolStrip1.ItemClicked

    End Sub

    Private Sub ToolStripLabel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLabel2.Click

    End Sub

    Private Sub ToolStripButton1_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.ButtonClick
        ' Turns tooltips on, closes the window and saves the application settings.
        Me.ToolTip1.Active = True
        Me.Close()
        My.Settings.Save()

    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub HemîèlToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        My.Settings.Save()
        Me.Close()
    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub KButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox1.Click
        ' ShowDialog is modal, so the lines below run only after the Loading dialog has been
        ' dismissed; the closing call at the end of the handler comes after that.
        Loading.ShowDialog()
        Me.Label2.Text = "Blue Flare"
        ' Desktop is used through its default form instance, so the open desktop's background
        ' changes at once.
        Desktop.BackgroundImage = My.Resources.blue_flare
        ' TextBox1 and the window caption get a short code for the picture, while Label2 holds the
        ' readable name.
        Me.TextBox1.Text = "bluel"
        Me.Text = "bluel"
        My.Settings.Save()
        Loading.Close()
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox2.Click
        Loading.ShowDialog()
        Me.Label2.Text = "Green Grass"
        Desktop.BackgroundImage = My.Resources.Green_Grass
        Me.TextBox1.Text = "grass1"
        Me.Text = "grass1"
        My.Settings.Save()
        Loading.Close()
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox3.Click
        Loading.ShowDialog()
        Me.Label2.Text = "Waterhouse"
        Desktop.BackgroundImage = My.Resources.wallpaper_by_microkey_d508en1
        Me.TextBox1.Text = "water"
        Me.Text = "water"
        My.Settings.Save()
        Loading.Close()
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox4.Click
        Loading.ShowDialog()
        Me.Label2.Text = "Big Green Grass"
        Desktop.BackgroundImage = My.Resources.Windows_7_Wallpapers_13
        Me.TextBox1.Text = "grass2"
        Me.Text = "grass2"
        My.Settings.Save()
        Loading.Close()
    End Sub

    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Loading.ShowDialog()
        Me.TextBox2.Text = "light"
        Desktop.ToolStrip1.BackgroundImage = My.Resources._1_1_1320549074_86_gem_logo_icon_02
        Desktop.ToolStripDropDownButton1.ForeColor = Color.Black
        My.Settings.WPLSetting = "light"
        My.Settings.Save()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Loading.ShowDialog()
        Me.TextBox2.Text = "dark"
        Desktop.ToolStrip1.BackgroundImage = My.Resources._02
        Desktop.ToolStripDropDownButton1.ForeColor = Color.White
        My.Settings.WPLSetting = "dark"
        My.Settings.Save()
    End Sub

    Private Sub KButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KButton1.Click
        Me.Close()
        My.Settings.Save()
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub Wallpaper_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click

    End Sub

    Private Sub ToolStripButton2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton2.MouseDown
        drag = True
        ' Worked example: the cursor at (500, 300) with the window at Left 400 and Top 250 gives
        ' an offset of (100, 50). If the cursor then moves to (600, 320), MouseMove sets Left 500
        ' and Top 270, so the grabbed point stays under the cursor.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub ToolStripButton2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton2.MouseMove
        If drag Then
            ' Subtracting the stored offset keeps the window moving with the cursor instead of
            ' jumping its corner to the cursor.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub ToolStripButton2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton2.MouseUp
        drag = False
        ' After a drag the recenter button appears, so a window moved off-centre can be brought
        ' back.
        Me.ToolStripButton3.Visible = True
    End Sub

    Private Sub ExitToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem1.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' Moves the window back to the centre of the screen and hides the button again until the
        ' next drag ends.
        Me.CenterToScreen()
        Me.ToolStripButton3.Visible = False
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub KButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KButton2.Click
        ' The layout buttons only change how the current Desktop image is placed; this handler
        ' neither swaps the image nor saves settings.
        Desktop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
    End Sub

    Private Sub KButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KButton3.Click
        Desktop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
    End Sub

    Private Sub KButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KButton4.Click
        Desktop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    End Sub
End Class
