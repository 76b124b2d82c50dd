''' <summary>The two libraries' jobs: ConceptStyle's controls and kButton.</summary>
Public Class LibraryTests
    ''' <summary>
    ''' A left press at (10, 10), inside the button, so a release there still counts as over it.
    ''' </summary>
    Private Shared ReadOnly Press As New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0)

    <Fact>
    Sub ConceptProgressBar_ShowsFrames1To30ThenWraps()
        UI.Run(Sub()
                   Dim bar = Forms.Loading.ConceptProgressBar1
                   ' Geschwindigkeit goes straight into the Zähler timer's Interval.
                   bar.Geschwindigkeit = 50
                   Assert.Equal(50, bar.Zähler.Interval)
                   ' Aktiviert starts and stops the Zähler timer.
                   bar.Aktiviert = True
                   Assert.True(bar.Zähler.Enabled)
                   For tick = 1 To 31
                       ' Ticks are raised by hand; each should show the frame resource named by
                       ' its number.
                       Raise(bar.Zähler, "Tick", EventArgs.Empty)
                       ' Frames run 1 to 30, so tick 30 shows "30" and tick 31 wraps back to "1".
                       Dim frame = If(tick = 31, 1, tick)
                       Assert.Equal(Colour(ConceptStyle.My.Resources.ResourceManager.GetObject(CStr(frame))), Colour(bar.PictureBox1.BackgroundImage))
                   Next
                   bar.Aktiviert = False
                   Assert.False(bar.Zähler.Enabled)
               End Sub)
    End Sub

    <Fact>
    Sub ConceptStatusleiste_DocksAtBottom_GripResizesUnlessMaximized()
        UI.Run(Sub()
                   Using f As New Form With {.ClientSize = New Size(300, 200)}
                       Dim bar As New ConceptStyle.ConceptStatusleiste()
                       f.Controls.Add(bar)
                       f.Show()
                       Assert.Equal(DockStyle.Bottom, bar.Dock)
                       ' Docked at the bottom, the bar's lower edge sits on the client area's
                       ' height.
                       Assert.Equal(f.ClientSize.Height, bar.Bottom)
                       ' The pointer is placed at (350, 260) relative to the form, so a
                       ' left-button move on the grip should size the form to 350 by 260.
                       Cursor.Position = f.PointToScreen(New Point(350, 260))
                       Raise(bar.PictureBox2, "MouseMove", Press)
                       Assert.Equal(New Size(350, 260), f.Size)
                       ' Moving without the button held leaves the size.
                       Cursor.Position = f.PointToScreen(New Point(400, 300))
                       ' A move with no button held leaves the size unchanged.
                       Raise(bar.PictureBox2, "MouseMove", New MouseEventArgs(MouseButtons.None, 0, 0, 0, 0))
                       Assert.Equal(New Size(350, 260), f.Size)
                       bar.GripVisible = False
                       ' GripVisible shows or hides the grip picture.
                       Assert.False(bar.PictureBox2.Visible)
                   End Using
                   ' X has no window manager here to maximize a shown form; one not yet shown keeps
                   ' the state it is given.
                   Using f As New Form With {.Size = New Size(300, 200), .WindowState = FormWindowState.Maximized}
                       Dim bar As New ConceptStyle.ConceptStatusleiste()
                       f.Controls.Add(bar)
                       ' A maximized form ignores the grip, keeping 300 by 200 and the default
                       ' cursor.
                       Raise(bar.PictureBox2, "MouseMove", Press)
                       Assert.Equal(New Size(300, 200), f.Size)
                       Assert.Equal(Cursors.Default, bar.PictureBox2.Cursor)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Sub KButton_DrawsSkinPerStateWithText_RaisesClick()
        UI.Run(Sub()
                   Dim d = ShowDesktop()
                   Raise(d.PictureBox5, "Click", EventArgs.Empty)
                   Dim k = Forms.NotFound.KButton1
                   ' Integer division, so the centre is the middle pixel rounded down.
                   Dim centre As New Point(k.Width \ 2, k.Height \ 2)
                   Dim draw = Function()
                                  Dim picture As New Bitmap(k.Width, k.Height)
                                  k.DrawToBitmap(picture, New Rectangle(Point.Empty, k.Size))
                                  Return picture
                              End Function
                   ' plain is kept for the text comparison further down.
                   Dim plain As Bitmap = draw()
                   ' The corners come from the lo and ru parts, drawn unscaled at the top left and
                   ' bottom right.
                   Assert.Equal(Colour(Global.My.Resources.lo), plain.GetPixel(0, 0))
                   Assert.Equal(Colour(Global.My.Resources.ru), plain.GetPixel(k.Width - 1, k.Height - 1))
                   Raise(k, "MouseEnter", EventArgs.Empty)
                   ' Column 3 at mid-height falls in the stretched back part; MouseEnter swaps in
                   ' the "h" parts.
                   Assert.Equal(Colour(Global.My.Resources.backh), draw().GetPixel(3, centre.Y))
                   Raise(k, "MouseDown", Press)
                   ' A left press switches to the "d" parts.
                   Assert.Equal(Colour(Global.My.Resources.backd), draw().GetPixel(3, centre.Y))
                   Raise(k, "MouseUp", Press)
                   ' Released at (10, 10), inside the button, it goes back to hover.
                   Assert.Equal(Colour(Global.My.Resources.backh), draw().GetPixel(3, centre.Y))
                   Raise(k, "MouseDown", Press)
                   ' Released at (-5, -5), outside ClientRectangle, it goes back to the plain
                   ' parts.
                   Raise(k, "MouseUp", New MouseEventArgs(MouseButtons.Left, 1, -5, -5, 0))
                   Assert.Equal(Colour(Global.My.Resources.back), draw().GetPixel(3, centre.Y))
                   Raise(k, "MouseEnter", EventArgs.Empty)
                   ' Leave after Enter drops the hover parts.
                   Raise(k, "MouseLeave", EventArgs.Empty)
                   Assert.Equal(Colour(Global.My.Resources.back), draw().GetPixel(3, centre.Y))
                   ' The text is drawn over the centre.
                   Dim text As String = k.Text
                   k.Text = ""
                   Dim blank As Bitmap = draw()
                   k.Text = text
                   ' Summing the pixel at the centre and the one 8 pixels to its left, with and
                   ' without text, shows the caption changes what is drawn there.
                   Assert.NotEqual(blank.GetPixel(centre.X, centre.Y).ToArgb() + blank.GetPixel(centre.X - 8, centre.Y).ToArgb(),
                                   plain.GetPixel(centre.X, centre.Y).ToArgb() + plain.GetPixel(centre.X - 8, centre.Y).ToArgb())
                   ' A press and release, as the mouse sends them, clicks: Dismiss closes NotFound.
                   Dim at = New IntPtr(10 << 16 Or 10)
                   ' The first message is the press and carries a held-button flag; the second is
                   ' the release, with none.
                   Send(k, &H201, New IntPtr(1), at)
                   Send(k, &H202, IntPtr.Zero, at)
                   ' The pair counts as a click, and Dismiss closes NotFound.
                   Assert.False(Forms.NotFound.Visible)
               End Sub)
    End Sub
End Class
