''' <summary>
''' Acts as the shell's main screen: on load it picks a background image from the Wallpaper form's
''' text and opens the Login form, and Timer1 then keeps the clock, date, open-form count and
''' battery labels current. Menu items, buttons and icons open other forms through their default
''' instances, most of them making ToolStripButton3 visible around the call and hiding it again.
''' NotFound and MessageK are single shared forms, so every caller sets all the labels and buttons
''' it relies on before showing them. PictureBox1 and PictureBox5 can be dragged, and both use the
''' same drag flag and grab offsets.
''' </summary>
Public Class Desktop

    ''' <summary>
    ''' Shared by both draggable picture boxes: MouseDown sets it, MouseMove moves a box only while
    ''' it is True, and MouseUp clears it.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' Grab offset: the cursor position minus the box's Left at MouseDown. For example, cursor X
    ''' 500 with Left 420 gives 80, so when the cursor reaches 600 the box's Left becomes 520 and
    ''' the same point stays under the cursor.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer
    ''' <summary>
    ''' Set once in the constructor, and Timer1_Tick reads its PowerLineStatus and
    ''' BatteryLifePercent.
    ''' </summary>
    Dim psBattery As PowerStatus
    Dim perFull As Single

    Public Sub New()
        psBattery = SystemInformation.PowerStatus
        ' BatteryLifePercent is a 0 to 1 fraction; the tick handler reads it again each second.
        perFull = psBattery.BatteryLifePercent
        InitializeComponent()

    End Sub

    Private Sub Desktop_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the clock right away, so it is not blank until the first Timer1 tick.
        ToolStripLabel1.Text = TimeString


        IntroductionToolStripMenuItem.Visible = True

        'KryptonOS : Wallpaper changer
        My.Settings.Reload()
        ' The Wallpaper form's Text serves as the wallpaper key. Only "bluel", "grass1", "water"
        ' and "grass2" set an image, and at most one can match, so any other text leaves the
        ' form's designer background in place.
        If Wallpaper.Text = "bluel" Then
            Me.BackgroundImage = My.Resources.blue_flare
            Me.Refresh()
        End If



        If Wallpaper.Text = "grass1" Then
            Me.BackgroundImage = My.Resources.Green_Grass
            Me.Refresh()
        End If

        If Wallpaper.Text = "water" Then
            Me.BackgroundImage = My.Resources.wallpaper_by_microkey_d508en1
            Me.Refresh()
        End If
        If Wallpaper.Text = "grass2" Then
            Me.BackgroundImage = My.Resources.Windows_7_Wallpapers_13
            Me.Refresh()

        End If
        'KryptonOS : Wallpaper changer

        ' KryptonOS: Startup
        'Retrieves settings
        My.Settings.Reload()


        If My.Settings.WelcomeCheck = "no" Then
        End If
        If My.Settings.WelcomeCheck = "yes" Then
        End If

        'KryptonOS : Startup()

        'Make cursor visible
        Cursor.Show()
        ' Show is not modal, so Desktop finishes loading and stays open behind the login form,
        ' unlike the ShowDialog call in PictureBox3_Click.
        Login.Show()
    End Sub

    Private Sub NotWallpapersDownloadedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub InternetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub WriteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Write.Show()

    End Sub

    Private Sub WallpapersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Wallpaper.Show()
    End Sub

    Private Sub ShutdownToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'KryptonOS : Shutdown
        Loading.ShowDialog()

        ' ShowDialog blocks until Loading closes, so the theme is saved only afterwards. Only
        ' "light" or "dark" is written, so any other TextBox2 text keeps the stored WPLSetting.
        If Wallpaper.TextBox2.Text = "light" Then
            My.Settings.WPLSetting = "light"
            My.Settings.Save()


        End If

        If Wallpaper.TextBox2.Text = "dark" Then
            My.Settings.WPLSetting = "dark"
            My.Settings.Save()


        End If

        Application.Exit()
        'KryptonOS : Shutdown
    End Sub

    Private Sub RevertToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'KryptonOS : Revert
        Loading.ShowDialog()
        ' Resets the wallpaper key to "bluel" and the theme to "dark" and saves both before
        ' Loading is shown a second time.
        My.Settings.WPSetting = "bluel"
        My.Settings.WPLSetting = "dark"
        My.Settings.Save()
        ' Set after the first dialog closes, so only the second showing displays "Reloading".
        Loading.Label1.Text = "Reloading"

        Loading.ShowDialog()

        'KryptonOS : Revert

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ToolStripLabel2.Text = DateString
        ToolStripLabel1.Text = TimeString

        ' The count includes Desktop itself, so Desktop plus an open Login reads "Close active
        ' (2)".
        ToolStripMenuItem3.Text = "Close active (" + My.Application.OpenForms.Count.ToString + ")"
        ' Only Online and Offline are handled, so for any other status the label keeps its
        ' previous text.
        If psBattery.PowerLineStatus = PowerLineStatus.Online Then
            Label2.Text = "Status: Charging"

        ElseIf psBattery.PowerLineStatus = PowerLineStatus.Offline Then
            Label2.Text = "Status: Not charging"


        End If

        perFull = psBattery.BatteryLifePercent
        ' BatteryLifePercent is a fraction, so 0.87 is shown as "Available: 87%".
        Label3.Text = "Available: " & perFull * 100 & "%"
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub



    Private Sub WriteToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WriteToolStripMenuItem.Click
        ' Makes ToolStripButton3 visible, and Refresh repaints it while the new form opens, before
        ' it is hidden again. The same pattern is used by the other launch handlers.
        ToolStripButton3.Visible = True
        Write.Show()
        Me.Refresh()
        ToolStripButton3.Visible = False
    End Sub

    Private Sub ToolStripLabel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLabel2.Click
        ' Together with ToolStripLabel1_Click, each click swaps the time and date labels, so one
        ' of them is shown at a time.
        ToolStripLabel1.Visible = True
        ToolStripLabel2.Visible = False
    End Sub


    Private Sub ToolStripLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLabel1.Click
        ToolStripLabel2.Visible = True
        ToolStripLabel1.Visible = False

    End Sub

    Private Sub TerminalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TerminalToolStripMenuItem.Click
        ToolStripButton3.Visible = True
        Terminal.Show()
        Me.Refresh()
        ToolStripButton3.Visible = False

    End Sub



    Private Sub ToolStripButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ToolStripButton3.Visible = True
        Terminal.Show()
        Me.Refresh()
        ToolStripButton3.Visible = False
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ToolStripButton3.Visible = True
        ' Application.Exit closes every open form, so ToolStripButton3 is never hidden again here.
        Application.Exit()

    End Sub

    Private Sub BrowserToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowserToolStripMenuItem.Click
        ToolStripButton3.Visible = True
        Browser.Show()
        Me.Refresh()
        ToolStripButton3.Visible = False
    End Sub

    Private Sub WallpaperToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WallpaperToolStripMenuItem.Click
        ToolStripButton3.Visible = True
        Wallpaper.Show()
        Me.Refresh()
        ToolStripButton3.Visible = False
    End Sub

    Private Sub ShutdownToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShutdownToolStripMenuItem1.Click
        ' Closes Desktop first and then exits the application.
        Me.Close()
        Application.Exit()
    End Sub

    Private Sub compat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles compat.Click

        ' Sets NotFound up as a confirmation: KButton2 is shown, KButton1 and Label2 are hidden.
        ' PictureBox5_Click does the reverse, so each caller must set both buttons.
        NotFound.KButton1.Visible = False
        NotFound.KButton2.Visible = True
        NotFound.ToolStripLabel2.Text = "Compatibility"

        NotFound.Label1.Text = "Are you sure?"
        NotFound.Label2.Visible = False
        NotFound.Label3.Text = "If you enable compatibility mode on KryptonOS, your system might be at risk."
        NotFound.Show()
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' While Timer2 runs, each tick puts this image back, replacing the wallpaper chosen at
        ' load.
        Me.Refresh()
        Me.BackgroundImage = My.Resources.Windows_7_Wallpapers_13

    End Sub

    Private Sub ToolStripDropDownButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripDropDownButton1.Click

    End Sub

    Private Sub IntroductionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IntroductionToolStripMenuItem.Click
        Tutorial.Show()

    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ToolStripButton3.Visible = True
        Me.Refresh()
        ' Changes WPSetting only in memory. It is stored only when a later My.Settings.Save call
        ' writes all settings.
        My.Settings.WPSetting = "feefefef"
        ToolStripButton3.Visible = False

    End Sub

    Private Sub ContextMenuStrip5_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip5.Opening

    End Sub

    Private Sub WallpaperToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WallpaperToolStripMenuItem1.Click
        Wallpaper.Show()
    End Sub

    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        drag = True 'Sets drag to true 
        ' Records the grab offset that PictureBox1_MouseMove subtracts from the cursor position to
        ' place the box.
        mousex = Windows.Forms.Cursor.Position.X - PictureBox1.Left 'Sets variable mousex 
        mousey = Windows.Forms.Cursor.Position.Y - PictureBox1.Top 'Sets variable mousey 
    End Sub

    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        If drag Then
            PictureBox1.Top = Windows.Forms.Cursor.Position.Y - mousey 'Sets the Y position of the PictureBox1 
            PictureBox1.Left = Windows.Forms.Cursor.Position.X - mousex 'Sets the X position of the PictureBox1 
            Me.Cursor = Cursors.SizeAll

        End If
    End Sub

    Private Sub PictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseUp
        drag = False 'Sets drag to false 
        ' Hiding and reshowing the box makes it repaint at its final position after the drag.
        PictureBox1.Visible = False
        PictureBox1.Visible = True
        Cursor.Show()
        Me.Cursor = Cursors.Default
    End Sub


    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        'Not found

        ToolStripButton3.Visible = True
        ' The reverse of the compat setup: KButton1 and Label2 are shown with the Audio Player
        ' message.
        NotFound.KButton2.Visible = False
        NotFound.KButton1.Visible = True

        NotFound.ToolStripLabel2.Text = "Not found"

        NotFound.Label1.Text = "Could not find:"
        NotFound.Label2.Visible = True
        NotFound.Label3.Text = "This program or file has not been found. Make sure it's installed in the right directory."
        NotFound.Label2.Text = "Audio Player"
        NotFound.Show()
        ToolStripButton3.Visible = False

    End Sub

    Private Sub PictureBox5_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.DoubleClick

    End Sub

    Private Sub PictureBox5_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox5.MouseDown
        drag = True 'Sets drag to true 
        ' Same offset scheme as PictureBox1, and it overwrites the shared mousex and mousey.
        mousex = Windows.Forms.Cursor.Position.X - PictureBox5.Left 'Sets variable mousex 
        mousey = Windows.Forms.Cursor.Position.Y - PictureBox5.Top 'Sets variable mousey 
    End Sub

    Private Sub PictureBox5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox5.MouseMove
        If drag Then
            ' Moves the box whenever drag is True, and that flag is shared with PictureBox1.
            PictureBox5.Top = Windows.Forms.Cursor.Position.Y - mousey 'Sets the Y position of the PictureBox5 
            PictureBox5.Left = Windows.Forms.Cursor.Position.X - mousex 'Sets the X position of the PictureBox5 
            Me.Cursor = Cursors.SizeAll
        End If
    End Sub

    Private Sub PictureBox5_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox5.MouseUp
        drag = False 'Sets drag to false 
        ' Same hide-and-reshow repaint as PictureBox1_MouseUp, with the cursor reset in between.
        PictureBox5.Visible = False
        Cursor.Show()
        Me.Cursor = Cursors.Default
        PictureBox5.Visible = True
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ToolStripButton3.Visible = True
        ' Clicking the icon opens Write, as the Write menu item does, but without the Refresh
        ' call.
        Write.Show()
        ToolStripButton3.Visible = False
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        ToolStripButton3.Visible = True
        ' Closes only the forms listed here. Desktop, Login, Tutorial and Opened stay open, so the
        ' "Close active" count does not fall to zero.
        Browser.Close()
        Wallpaper.Close()
        NotFound.Close()
        MessageK.Close()
        Write.Close()
        Terminal.Close()
        Loading.Close()
        ToolStripButton3.Visible = False

    End Sub

    Private Sub ManagerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Opened.Show()

    End Sub

    Private Sub Desktop_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        ' Together with Desktop_MouseDown, ToolStripButton3 is visible only while a mouse button
        ' is held on the desktop background.
        ToolStripButton3.Visible = False

    End Sub



    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Desktop_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ToolStripButton3.Visible = True

    End Sub


    Private Sub ProgramsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgramsToolStripMenuItem1.Click

    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        ' Panel1 is opened by ToolStripButton4 and closed by clicking PictureBox2.
        Panel1.Visible = True
    End Sub

    Private Sub PictureBox2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Panel1.Visible = False

    End Sub

    Private Sub AdministrativeToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdministrativeToolStripMenuItem1.Click
        ' Reuses the shared MessageK form by setting both labels before showing it.
        MessageK.Label1.Text = "About"
        MessageK.Label2.Text = "Made by Sam Doe."
        MessageK.Show()
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        ' ShowDialog keeps Desktop from taking input until the login form closes.
        Login.ShowDialog()

    End Sub
End Class
