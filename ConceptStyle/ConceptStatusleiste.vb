''' <summary>
''' A status bar that docks to the bottom of its form and has a grip picture for resizing the parent
''' form by dragging.
''' </summary>
Public Class ConceptStatusleiste


    ''' <summary>
    ''' Passt eine System-Statusleiste im XP-Design an.
    ''' </summary>
    ''' <remarks>Ich bin die Conceptstatusleiste. Deine neue Statusleiste im XP-Look.</remarks>
    Private Sub PictureBox2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseMove
        ' While the form is maximized, the grip shows the default cursor and ignores dragging.
        If Me.ParentForm.WindowState = FormWindowState.Maximized Then
            sender.Cursor = Cursors.Default
        Else
            sender.Cursor = Cursors.SizeNWSE
            ' While the left button is held, the form's size follows the cursor's position in the
            ' form's client coordinates.
            If e.Button = System.Windows.Forms.MouseButtons.Left Then Me.ParentForm.Size = Me.ParentForm.PointToClient(MousePosition)
        End If
    End Sub

    <System.ComponentModel.DefaultValue(True), System.ComponentModel.Category("ConceptStatusleiste")> _
    Public Property GripVisible() As Boolean
        Get
            Return Me.PictureBox2.Visible
        End Get
        Set(ByVal value As Boolean)
            Me.PictureBox2.Visible = value
        End Set
    End Property

    Private Sub ConceptStatusleiste_Load(ByVal sender As System.Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Docking is set on load, so the bar stays along the form's bottom edge.
        Me.Dock = DockStyle.Bottom
    End Sub
End Class
