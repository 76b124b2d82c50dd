''' <summary>
''' The progress bar runs while the dialog shows, and Timer1 closes it two seconds after each
''' time it is shown.
''' </summary>
Public Class Loading
    Private Sub Loading_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        ConceptProgressBar1.Aktiviert = Me.Visible
        Timer1.Enabled = Me.Visible
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        Me.Close()
    End Sub
End Class
