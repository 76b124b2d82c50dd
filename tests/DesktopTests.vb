''' <summary>The KryptonOS jobs, each through the program's own forms, menus and handlers.</summary>
Public Class DesktopTests
    ''' <summary>
    ''' A left-button press at (0, 0), shared by the tests that raise mouse events; the icon drag
    ''' test moves icons by the change in Cursor.Position, not by these coordinates.
    ''' </summary>
    Private Shared ReadOnly Press As New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)

    <Fact>
    Sub Start_ShowsSavedWallpaperAndLogin()
        UI.Run(Sub()
                   ' Saving before the start makes "water" the stored value the program reads as
                   ' it comes up; it should pick the same image that the Wallpaper form's
                   ' Waterhouse picture sets.
                   Settings.WPSetting = "water"
                   Settings.Save()
                   ' The first lambda checks the running desktop and the second ends it through
                   ' the Shutdown menu item, so the second start below begins from a closed
                   ' program.
                   RunProgram(Sub(d)
                                  Assert.True(d.Visible)
                                  Assert.Equal(Colour(KryptonOS.My.Resources.wallpaper_by_microkey_d508en1), Colour(d.BackgroundImage))
                                  ' Login is already showing over the desktop when the program
                                  ' starts.
                                  Assert.True(Forms.Login.Visible)
                              End Sub, Sub(d) d.ShutdownToolStripMenuItem1.PerformClick())
                   ' Any other value keeps the designer image.
                   Settings.WPSetting = "unknown"
                   ' Saved so the next start reads "unknown" rather than the "water" left from the
                   ' first run.
                   Settings.Save()
                   ' Windows_7_Wallpapers_13 is the designer image; the Reset test expects it
                   ' again after "feefefef".
                   RunProgram(Sub(d) Assert.Equal(Colour(KryptonOS.My.Resources.Windows_7_Wallpapers_13), Colour(d.BackgroundImage)),
                              Sub(d) d.ShutdownToolStripMenuItem1.PerformClick())
               End Sub)
    End Sub

    <Fact>
    Sub LogIn_ShowsTaskbarAndIcons_LockIconOpensLoginModal()
        UI.Run(Sub()
                   Dim d = ShowDesktop()
                   ' Before anyone logs in, the taskbar is hidden.
                   Assert.False(d.ToolStrip1.Visible)
                   Raise(Forms.Login.KButton1, "Click", EventArgs.Empty)
                   Assert.True(d.ToolStrip1.Visible)
                   Assert.True(d.PictureBox1.Visible)
                   Assert.True(d.PictureBox5.Visible)
                   Assert.True(d.PictureBox3.Visible)
                   Assert.False(Forms.Login.Visible)
                   Dim modal As Boolean
                   ' The check and the closing click are queued in the Later callback because the
                   ' lock icon opens Login modally, so Raise below returns only once Login is
                   ' closed again.
                   Later(300, Sub()
                                  ' Modal is true only for a form shown as a dialog, so this tells
                                  ' a dialog apart from a plain Show.
                                  modal = Forms.Login.Modal AndAlso Forms.Login.Visible
                                  Raise(Forms.Login.KButton1, "Click", EventArgs.Empty)
                              End Sub)
                   ' PictureBox3 is the lock icon; by the time this Raise returns, the callback
                   ' has both sampled the dialog and closed it.
                   Raise(d.PictureBox3, "Click", EventArgs.Empty)
                   Assert.True(modal)
                   ' The callback's click on Login's button closed the dialog, which lets the lock
                   ' icon's Click return.
                   Assert.False(Forms.Login.Visible)
               End Sub)
    End Sub

    <Fact>
    Sub Clock_ShowsTimeEachSecond_ClickSwapsTimeAndDate()
        UI.Run(Sub()
                   Dim d = ShowDesktop()
                   Assert.True(d.Timer1.Enabled)
                   ' 1000 ms, so the clock updates once a second.
                   Assert.Equal(1000, d.Timer1.Interval)
                   ' Raising Tick directly fills the labels without waiting for the timer.
                   Raise(d.Timer1, "Tick", EventArgs.Empty)
                   ' Time is two digits each for hours, minutes and seconds, for example 09:05:30;
                   ' the date label holds DateString.
                   Assert.Matches("^\d\d:\d\d:\d\d$", d.ToolStripLabel1.Text)
                   Assert.Equal(DateString, d.ToolStripLabel2.Text)
                   ' Clicking the label that shows hides it and makes the other available, so a
                   ' click on the time shows the date and a click on the date shows the time.
                   d.ToolStripLabel1.PerformClick()
                   Assert.True(d.ToolStripLabel2.Available)
                   Assert.False(d.ToolStripLabel1.Available)
                   d.ToolStripLabel2.PerformClick()
                   Assert.True(d.ToolStripLabel1.Available)
                   Assert.False(d.ToolStripLabel2.Available)
               End Sub)
    End Sub

    <Fact>
    Sub Battery_PanelShowsStatusAndCharge_ClosePictureHidesIt()
        ' Builds a fake power-supply tree in a unique temp folder so parallel runs and leftovers
        ' cannot clash.
        Dim supply As String = IO.Path.Combine(IO.Path.GetTempPath(), "kryptonos-power-" & Guid.NewGuid().ToString("N"))
        Dim battery As String = IO.Path.Combine(supply, "BAT0")
        IO.Directory.CreateDirectory(IO.Path.Combine(supply, "AC"))
        ' AC has type Mains, so PowerStatus passes over it and settles on BAT0, the only folder
        ' whose type reads Battery.
        IO.File.WriteAllText(IO.Path.Combine(supply, "AC", "type"), "Mains" & vbLf)
        IO.Directory.CreateDirectory(battery)
        ' Each file ends in a line feed, as sysfs files do; PowerStatus trims it before comparing.
        IO.File.WriteAllText(IO.Path.Combine(battery, "type"), "Battery" & vbLf)
        IO.File.WriteAllText(IO.Path.Combine(battery, "capacity"), "85" & vbLf)
        IO.File.WriteAllText(IO.Path.Combine(battery, "status"), "Charging" & vbLf)
        ' SystemInformation.PowerStatus builds a new PowerStatus on every read, and each one reads
        ' this variable, so file edits below are picked up on the next Tick.
        Environment.SetEnvironmentVariable("KRYPTONOS_POWER_SUPPLY", supply)
        Try
            UI.Run(Sub()
                       Dim d = ShowDesktop()
                       ' ToolStripButton4 opens the battery panel.
                       d.ToolStripButton4.PerformClick()
                       Assert.True(d.Panel1.Visible)
                       Raise(d.Timer1, "Tick", EventArgs.Empty)
                       ' Charging maps to PowerLineStatus.Online, shown as "Status: Charging";
                       ' capacity 85 gives BatteryLifePercent 0.85, shown as "Available: 85%".
                       Assert.Equal("Status: Charging", d.Label2.Text)
                       Assert.Equal("Available: 85%", d.Label3.Text)
                       IO.File.WriteAllText(IO.Path.Combine(battery, "status"), "Discharging" & vbLf)
                       IO.File.WriteAllText(IO.Path.Combine(battery, "capacity"), "60" & vbLf)
                       Raise(d.Timer1, "Tick", EventArgs.Empty)
                       ' Discharging maps to PowerLineStatus.Offline, which the desktop labels
                       ' "Not charging"; capacity 60 gives 0.6, shown as "60%".
                       Assert.Equal("Status: Not charging", d.Label2.Text)
                       Assert.Equal("Available: 60%", d.Label3.Text)
                       ' An unknown line status leaves the last text.
                       IO.File.WriteAllText(IO.Path.Combine(battery, "status"), "Unknown" & vbLf)
                       ' "Unknown" falls to Case Else in PowerLineStatus and returns
                       ' PowerLineStatus.Unknown.
                       Raise(d.Timer1, "Tick", EventArgs.Empty)
                       Assert.Equal("Status: Not charging", d.Label2.Text)
                       ' PictureBox2 is the panel's close picture.
                       Raise(d.PictureBox2, "Click", EventArgs.Empty)
                       Assert.False(d.Panel1.Visible)
                   End Sub)
        Finally
            ' Cleared in Finally, so later tests fall back to /sys/class/power_supply instead of a
            ' deleted folder.
            Environment.SetEnvironmentVariable("KRYPTONOS_POWER_SUPPLY", Nothing)
            ' Recursive delete removes the fake folders and their files.
            IO.Directory.Delete(supply, True)
        End Try
    End Sub

    <Fact>
    Sub Write_OpensFromMenuAndIcon_TakesTypedText()
        UI.Run(Sub()
                   Dim d = ShowDesktop()
                   d.WriteToolStripMenuItem.PerformClick()
                   Dim w = Forms.Write
                   Assert.True(w.Visible)
                   ' Opening Write leaves the busy icon, ToolStripButton3, hidden.
                   Assert.False(d.ToolStripButton3.Available)
                   ' Text goes in through key input rather than by setting Text.
                   TypeInto(w.TextBox1, "Hello")
                   Assert.Equal("Hello", w.TextBox1.Text)
                   ' Closing the shown form disposes it, so the default instance is replaced.
                   w.Close()
                   ' PictureBox1 is the Write icon on the desktop.
                   Raise(d.PictureBox1, "Click", EventArgs.Empty)
                   Assert.True(Forms.Write.Visible)
                   ' The icon brings up a different Write object from the one that was closed.
                   Assert.NotSame(w, Forms.Write)
               End Sub)
    End Sub

    <Fact>
    Sub Browser_GoOrEnterNavigatesToTrimmedAddress()
        UI.Run(Sub()
                   ShowDesktop().BrowserToolStripMenuItem.PerformClick()
                   Dim b = Forms.Browser
                   Assert.True(b.Visible)
                   ' Record swaps the browser's engine for a recorder and returns the live list of
                   ' addresses it is sent to.
                   Dim visited = Engine.Record(b.WebBrowser1)
                   b.TextBox1.Text = "  http://localhost/one  "
                   Raise(b.KButton1, "Click", EventArgs.Empty)
                   b.TextBox1.Text = "http://localhost/two"
                   ' Enter in the address box navigates just as the button does.
                   Raise(b.TextBox1, "KeyDown", New KeyEventArgs(Keys.Enter))
                   ' Other keys type; an empty address goes nowhere.
                   Raise(b.TextBox1, "KeyDown", New KeyEventArgs(Keys.A))
                   b.TextBox1.Text = "   "
                   Raise(b.KButton1, "Click", EventArgs.Empty)
                   ' Only the two real navigations are recorded, in order, with the first trimmed;
                   ' the A key and the blank address add nothing.
                   Assert.Equal({"http://localhost/one", "http://localhost/two"}, visited)
               End Sub)
    End Sub

    <Fact>
    Sub Terminal_OpensFromMenuAndTaskbar_RunsProgramNames()
        UI.Run(Sub()
                   Dim d = ShowDesktop()
                   d.TerminalToolStripMenuItem.PerformClick()
                   Assert.True(Forms.Terminal.Visible)
                   ' Closed so that the taskbar's ToolStripButton1 has to open the terminal
                   ' afresh.
                   Forms.Terminal.Close()
                   d.ToolStripButton1.PerformClick()
                   Dim t = Forms.Terminal
                   Assert.True(t.Visible)
                   ' Closing the three programs first means the Visible checks below can only pass
                   ' if the typed names opened them.
                   Forms.Write.Close()
                   Forms.Browser.Close()
                   Forms.Wallpaper.Close()
                   ' " WRITE " and "Browser" still match, because the line is trimmed and lowered
                   ' before the Select; "calc" is unknown, and the blank line returns before
                   ' anything is echoed.
                   For Each line In {" WRITE ", "Browser", "wallpaper", "calc", "   "}
                       t.TextBox2.Text = line
                       Raise(t.TextBox2, "KeyDown", New KeyEventArgs(Keys.Enter))
                   Next
                   Assert.True(Forms.Write.Visible)
                   Assert.True(Forms.Browser.Visible)
                   Assert.True(Forms.Wallpaper.Visible)
                   ' Each command is echoed trimmed but in its typed case; only calc adds a
                   ' not-found line, and the blank entry leaves no trace.
                   Assert.Equal("> WRITE" & vbCrLf & "> Browser" & vbCrLf & "> wallpaper" & vbCrLf & "> calc" & vbCrLf & "Could not find: calc" & vbCrLf, t.TextBox1.Text)
                   ' Trim is needed because the blank line returns before Clear, leaving its
                   ' spaces in the box.
                   Assert.Equal("", Forms.Terminal.TextBox2.Text.Trim())
               End Sub)
    End Sub

    <Fact>
    Sub Wallpaper_PictureSetsAndSavesWallpaper_LayoutsAndClosing()
        UI.Run(Sub()
                   Dim d = ShowDesktop()
                   d.WallpaperToolStripMenuItem.PerformClick()
                   Dim w = Forms.Wallpaper
                   Assert.True(w.Visible)
                   Dim loading As Boolean
                   ' Loading is shown while the picture's Click runs, so its state is sampled from
                   ' the Later callback; Loading's VisibleChanged turns the progress bar on
                   ' whenever it is visible.
                   Later(500, Sub() loading = Forms.Loading.Visible AndAlso Forms.Loading.ConceptProgressBar1.Aktiviert)
                   ' PictureBox3 is Waterhouse, which sets the background, the label and the saved
                   ' name "water".
                   Raise(w.PictureBox3, "Click", EventArgs.Empty)
                   Assert.True(loading)
                   Assert.Equal(Colour(KryptonOS.My.Resources.wallpaper_by_microkey_d508en1), Colour(d.BackgroundImage))
                   Assert.Equal("Waterhouse", w.Label2.Text)
                   ' Reload reads the stored settings back, which proves the click saved the value
                   ' and not only set it.
                   Settings.Reload()
                   Assert.Equal("water", Settings.WPSetting)
                   ' PictureBox1 sets blue_flare, saved as "bluel".
                   Raise(w.PictureBox1, "Click", EventArgs.Empty)
                   Assert.Equal(Colour(KryptonOS.My.Resources.blue_flare), Colour(d.BackgroundImage))
                   Settings.Reload()
                   Assert.Equal("bluel", Settings.WPSetting)

                   ' KButton3, KButton4 and KButton2 set the desktop's layout to Tile, Stretch and
                   ' Center in turn.
                   Raise(w.KButton3, "Click", EventArgs.Empty)
                   Assert.Equal(ImageLayout.Tile, d.BackgroundImageLayout)
                   Raise(w.KButton4, "Click", EventArgs.Empty)
                   Assert.Equal(ImageLayout.Stretch, d.BackgroundImageLayout)
                   Raise(w.KButton2, "Click", EventArgs.Empty)
                   Assert.Equal(ImageLayout.Center, d.BackgroundImageLayout)

                   DragAndRecentre(w, w.ToolStripButton2, w.ToolStripButton3)
                   ' KButton1 closes the window; the menu item below reopens it so the toolbar and
                   ' menu ways of closing can be tried too.
                   Raise(w.KButton1, "Click", EventArgs.Empty)
                   Assert.False(w.Visible)
                   d.WallpaperToolStripMenuItem1.PerformClick()
                   ' PerformButtonClick, since a ToolStripSplitButton's main part is clicked this
                   ' way.
                   Forms.Wallpaper.ToolStripButton1.PerformButtonClick()
                   Assert.False(Forms.Wallpaper.Visible)
                   d.WallpaperToolStripMenuItem1.PerformClick()
                   Assert.True(Forms.Wallpaper.Visible)
                   Forms.Wallpaper.ExitToolStripMenuItem1.PerformClick()
                   Assert.False(Forms.Wallpaper.Visible)
               End Sub)
    End Sub

    <Fact>
    Sub Tasks_CountsOpenForms_ClosesProgramWindows()
        UI.Run(Sub()
                   Dim d = ShowDesktop()
                   d.WriteToolStripMenuItem.PerformClick()
                   d.TerminalToolStripMenuItem.PerformClick()
                   ' A Tick refreshes the Close active caption with the current count of open
                   ' forms.
                   Raise(d.Timer1, "Tick", EventArgs.Empty)
                   ' The expected text uses Application.OpenForms.Count at the moment of the
                   ' check, for example "Close active (3)" with three forms open.
                   Assert.Equal("Close active (" & Application.OpenForms.Count & ")", d.ToolStripMenuItem3.Text)
                   ' The item closes the program windows and leaves the desktop running.
                   d.ToolStripMenuItem3.PerformClick()
                   Assert.False(Forms.Write.Visible)
                   Assert.False(Forms.Terminal.Visible)
                   Assert.True(d.Visible)
               End Sub)
    End Sub

    <Fact>
    Sub Compatibility_YesStartsTimer2AndVisualStyles_ShowsError()
        UI.Run(Sub()
                   Dim d = ShowDesktop()
                   ' compat asks for confirmation in NotFound, showing KButton2 and hiding
                   ' KButton1.
                   d.compat.PerformClick()
                   Dim n = Forms.NotFound
                   Assert.True(n.Visible)
                   Assert.Equal("Are you sure?", n.Label1.Text)
                   Assert.True(n.KButton2.Visible)
                   Assert.False(n.KButton1.Visible)
                   Dim shown As String = Nothing
                   ' The Yes click shows a message box, which blocks until closed, so the callback
                   ' reads its caption and closes it to let Raise return.
                   Later(300, Sub()
                                  ' OpenForms is copied first because closing a form changes the
                                  ' collection being looped over.
                                  For Each f As Form In New ArrayList(Application.OpenForms)
                                      ' The message box is found by the name of its form type.
                                      If f.GetType().Name = "MessageBoxForm" Then
                                          shown = f.Text
                                          f.Close()
                                      End If
                                  Next
                              End Sub)
                   Raise(n.KButton2, "Click", EventArgs.Empty)
                   Try
                       Assert.True(d.Timer2.Enabled)
                       ' Yes turns visual styles on for both the client and the non-client areas.
                       Assert.Equal(VisualStyles.VisualStyleState.ClientAndNonClientAreasEnabled, Application.VisualStyleState)
                       Assert.False(n.Visible)
                       ' The caption read from the message box before it was closed.
                       Assert.Equal("Visual Studio 2010", shown)
                   Finally
                       ' Timer2 is switched off in Finally so it does not keep running into later
                       ' tests whether or not the assertions pass.
                       d.Timer2.Enabled = False
                   End Try
               End Sub)
    End Sub

    <Fact>
    Sub AudioPlayerIcon_ShowsNotFound_DismissExitDragRecentre()
        UI.Run(Sub()
                   Dim d = ShowDesktop()
                   ' The compat form is closed first, so the icon's Click must show NotFound again
                   ' with its own labels and buttons.
                   d.compat.PerformClick()
                   Forms.NotFound.Close()
                   ' PictureBox5 is the Audio Player icon; NotFound reports it missing with only
                   ' KButton1 shown.
                   Raise(d.PictureBox5, "Click", EventArgs.Empty)
                   Dim n = Forms.NotFound
                   Assert.True(n.Visible)
                   Assert.Equal("Could not find:", n.Label1.Text)
                   Assert.Equal("Audio Player", n.Label2.Text)
                   Assert.True(n.KButton1.Visible)
                   Assert.False(n.KButton2.Visible)
                   DragAndRecentre(n, n.ToolStripButton2, n.ToolStripButton3)
                   ' KButton1 is Dismiss, which closes the form.
                   Raise(n.KButton1, "Click", EventArgs.Empty)
                   Assert.False(n.Visible)
                   Raise(d.PictureBox5, "Click", EventArgs.Empty)
                   Assert.True(Forms.NotFound.Visible)
                   ' The window's Exit menu item also closes it.
                   Forms.NotFound.ExitToolStripMenuItem1.PerformClick()
                   Assert.False(Forms.NotFound.Visible)
               End Sub)
    End Sub

    <Fact>
    Sub Icons_FollowTheMouseWhileDragged()
        UI.Run(Sub()
                   Dim d = ShowDesktop()
                   For Each icon As PictureBox In {d.PictureBox1, d.PictureBox5}
                       Dim start As Point = icon.Location
                       ' The drag follows Cursor.Position, so the pointer is placed before each
                       ' event; moving it from (200, 200) to (260, 225) must shift the icon by
                       ' (60, 25).
                       Cursor.Position = New Point(200, 200)
                       Raise(icon, "MouseDown", Press)
                       Cursor.Position = New Point(260, 225)
                       Raise(icon, "MouseMove", Press)
                       Assert.Equal(New Point(start.X + 60, start.Y + 25), icon.Location)
                       ' After MouseUp, a further move to (300, 300) leaves the icon where it was
                       ' dropped.
                       Raise(icon, "MouseUp", Press)
                       Cursor.Position = New Point(300, 300)
                       Raise(icon, "MouseMove", Press)
                       Assert.Equal(New Point(start.X + 60, start.Y + 25), icon.Location)
                   Next
               End Sub)
    End Sub

    <Fact>
    Sub Reset_AfterSaveOnExit_NextStartKeepsDesignerImage()
        UI.Run(Sub()
                   Settings.WPSetting = "water"
                   Settings.Save()
                   RunProgram(Sub(d)
                                  ' ToolStripMenuItem2 resets the setting to "feefefef", which
                                  ' matches no wallpaper name.
                                  d.ToolStripMenuItem2.PerformClick()
                                  Assert.Equal("feefefef", Settings.WPSetting)
                              End Sub, Sub(d) d.ShutdownToolStripMenuItem1.PerformClick())
                   ' Reload after shutdown shows the reset value was saved on exit.
                   Settings.Reload()
                   Assert.Equal("feefefef", Settings.WPSetting)
                   ' With "feefefef" stored the next start keeps the designer image; this run ends
                   ' through the power button, ToolStripButton2.
                   RunProgram(Sub(d) Assert.Equal(Colour(KryptonOS.My.Resources.Windows_7_Wallpapers_13), Colour(d.BackgroundImage)),
                              Sub(d) d.ToolStripButton2.PerformClick())
               End Sub)
    End Sub

    <Fact>
    Sub About_ShowsMessageK_ButtonClosesIt()
        UI.Run(Sub()
                   ' AdministrativeToolStripMenuItem1 opens the About box, a MessageK with both
                   ' labels filled in.
                   ShowDesktop().AdministrativeToolStripMenuItem1.PerformClick()
                   Dim m = Forms.MessageK
                   Assert.True(m.Visible)
                   Assert.Equal("About", m.Label1.Text)
                   Assert.Equal("Made by Sam Doe.", m.Label2.Text)
                   ' MessageK's only button closes it.
                   Raise(m.KButton1, "Click", EventArgs.Empty)
                   Assert.False(m.Visible)
               End Sub)
    End Sub

    <Fact>
    Sub Shutdown_MenuAndPowerButtonEndProgram_SettingsSavedOnExit()
        UI.Run(Sub()
                   ' The test sets the value but never saves it, so finding it after Reload proves
                   ' the program saves its settings as it ends.
                   RunProgram(Sub(d) Settings.WPSetting = "grass1", Sub(d) d.ShutdownToolStripMenuItem1.PerformClick())
                   ' No form stays open after the Shutdown menu item.
                   Assert.Equal(0, Application.OpenForms.Count)
                   Settings.Reload()
                   Assert.Equal("grass1", Settings.WPSetting)
                   ' The power button ends the program the same way and also saves.
                   RunProgram(Sub(d) Settings.WPSetting = "grass2", Sub(d) d.ToolStripButton2.PerformClick())
                   Assert.Equal(0, Application.OpenForms.Count)
                   Settings.Reload()
                   Assert.Equal("grass2", Settings.WPSetting)
               End Sub)
    End Sub

    <Fact>
    Sub BusyIcon_ShowsWhileMouseHeldOnDesktop()
        UI.Run(Sub()
                   Dim d = ShowDesktop()
                   ' A press on the desktop itself shows the busy icon, ToolStripButton3, and the
                   ' release hides it again.
                   Raise(d, "MouseDown", Press)
                   Assert.True(d.ToolStripButton3.Available)
                   Raise(d, "MouseUp", Press)
                   Assert.False(d.ToolStripButton3.Available)
               End Sub)
    End Sub
End Class
