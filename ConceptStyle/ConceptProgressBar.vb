''' <summary>
''' Animates a busy indicator by showing resource images named 1 to 30 in turn on each timer tick;
''' the two properties set the timer's interval and switch the animation on or off.
''' </summary>
Public Class ConceptProgressBar
    Private Index As Byte
    Private Sub Zähler_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Zähler.Tick
        Index += 1
        ' After frame 30 the index wraps to 1. Index starts at 0, so the first tick shows frame 1.
        If Index = 31 Then Index = 1
        Me.PictureBox1.BackgroundImage = My.Resources.ResourceManager.GetObject(Index)
    End Sub

    <System.ComponentModel.Category("ConceptProgressBar"), _
    ComponentModel.DefaultValue(20)> _
    Public Property Geschwindigkeit() As Byte
        Get
            Return Zähler.Interval
        End Get
        Set(ByVal value As Byte)
            Zähler.Interval = value
        End Set
    End Property
    <System.ComponentModel.Category("ConceptProgressBar"), _
    ComponentModel.DefaultValue(False)> _
    Public Property Aktiviert() As Boolean
        Get
            Return Zähler.Enabled
        End Get
        Set(ByVal value As Boolean)
            Zähler.Enabled = value
        End Set
    End Property
End Class
