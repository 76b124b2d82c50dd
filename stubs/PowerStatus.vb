' Stand-in for System.Windows.Forms.SystemInformation.PowerStatus, which Mono does not implement.
' Compiled into KryptonOS only when the build is not on Windows; Windows keeps the real one.
' It reads the first battery under the folder named by KRYPTONOS_POWER_SUPPLY, else
' /sys/class/power_supply: a subfolder whose "type" file says Battery.
Public Class SystemInformation
    Public Shared ReadOnly Property PowerStatus() As PowerStatus
        Get
            Return New PowerStatus()
        End Get
    End Property
End Class

Public Class PowerStatus
    Private ReadOnly battery As String

    Friend Sub New()
        Dim root As String = Environment.GetEnvironmentVariable("KRYPTONOS_POWER_SUPPLY")
        If String.IsNullOrEmpty(root) Then root = "/sys/class/power_supply"
        If Not IO.Directory.Exists(root) Then Return
        For Each folder As String In IO.Directory.GetDirectories(root)
            If Read(folder, "type") = "Battery" Then
                battery = folder
                Exit For
            End If
        Next
    End Sub

    Private Shared Function Read(ByVal folder As String, ByVal name As String) As String
        Dim path As String = IO.Path.Combine(folder, name)
        If Not IO.File.Exists(path) Then Return ""
        Return IO.File.ReadAllText(path).Trim()
    End Function

    Public ReadOnly Property PowerLineStatus() As PowerLineStatus
        Get
            If battery Is Nothing Then Return PowerLineStatus.Unknown
            Select Case Read(battery, "status")
                Case "Charging", "Full"
                    Return PowerLineStatus.Online
                Case "Discharging", "Not charging"
                    Return PowerLineStatus.Offline
                Case Else
                    Return PowerLineStatus.Unknown
            End Select
        End Get
    End Property

    ''' <summary>The charge as a fraction from 0 to 1.</summary>
    Public ReadOnly Property BatteryLifePercent() As Single
        Get
            If battery Is Nothing Then Return 1
            Return CSng(Read(battery, "capacity")) / 100
        End Get
    End Property
End Class
