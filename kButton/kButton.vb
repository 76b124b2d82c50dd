Namespace kButton
    ''' <summary>
    ''' A button drawn from a nine-part skin: corners at their own size, edges and centre stretched.
    ''' The skin's parts are the resources back, l, r, o, u, lo, ro, lu and ru; the suffix "h" names
    ''' the hover state and "d" the pressed state.
    ''' </summary>
    Public Class kButton
        Inherits Control

        Private state As String = ""

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Private Sub ShowState(ByVal value As String)
            state = value
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim lo As Image = My.Resources.ResourceManager.GetObject("lo" & state)
            Dim ro As Image = My.Resources.ResourceManager.GetObject("ro" & state)
            Dim lu As Image = My.Resources.ResourceManager.GetObject("lu" & state)
            Dim ru As Image = My.Resources.ResourceManager.GetObject("ru" & state)
            Dim l As Image = My.Resources.ResourceManager.GetObject("l" & state)
            Dim r As Image = My.Resources.ResourceManager.GetObject("r" & state)
            Dim o As Image = My.Resources.ResourceManager.GetObject("o" & state)
            Dim u As Image = My.Resources.ResourceManager.GetObject("u" & state)
            Dim back As Image = My.Resources.ResourceManager.GetObject("back" & state)
            Dim g As Graphics = e.Graphics
            ' Stretched parts keep their edges sharp instead of blending into the background.
            g.InterpolationMode = Drawing2D.InterpolationMode.NearestNeighbor
            g.PixelOffsetMode = Drawing2D.PixelOffsetMode.Half
            g.DrawImage(back, l.Width, o.Height, Width - l.Width - r.Width, Height - o.Height - u.Height)
            g.DrawImage(o, lo.Width, 0, Width - lo.Width - ro.Width, o.Height)
            g.DrawImage(u, lu.Width, Height - u.Height, Width - lu.Width - ru.Width, u.Height)
            g.DrawImage(l, 0, lo.Height, l.Width, Height - lo.Height - lu.Height)
            g.DrawImage(r, Width - r.Width, ro.Height, r.Width, Height - ro.Height - ru.Height)
            g.DrawImage(lo, 0, 0, lo.Width, lo.Height)
            g.DrawImage(ro, Width - ro.Width, 0, ro.Width, ro.Height)
            g.DrawImage(lu, 0, Height - lu.Height, lu.Width, lu.Height)
            g.DrawImage(ru, Width - ru.Width, Height - ru.Height, ru.Width, ru.Height)
            TextRenderer.DrawText(g, Text, Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            ' Each lookup gives a new bitmap.
            For Each part As Image In {back, lo, ro, lu, ru, l, r, o, u}
                part.Dispose()
            Next
            MyBase.OnPaint(e)
        End Sub

        Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
            ShowState("h")
            MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
            ShowState("")
            MyBase.OnMouseLeave(e)
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            If e.Button = MouseButtons.Left Then ShowState("d")
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            ' Released over the button it is still hovered; released outside it is left.
            ShowState(If(ClientRectangle.Contains(e.Location), "h", ""))
            MyBase.OnMouseUp(e)
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            Invalidate()
            MyBase.OnTextChanged(e)
        End Sub
    End Class
End Namespace
