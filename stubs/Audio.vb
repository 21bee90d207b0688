' Stand-in for My.Computer.Audio.Play (Microsoft.VisualBasic.Devices.Audio), which
' Form1.StationClock.vb calls for a station alert. Under Mono on a machine without a sound card, the real member returns but
' leaves its player thread spinning at full CPU for good, one per alert. This one checks the file
' as the real member does (a missing file is a FileNotFoundException, thrown to the caller), loads
' it, and hands it to System.Media.SoundPlayer only where ALSA has a playback device (/dev/snd/pcm*).
Namespace My
    Partial Class MyComputer
        Private ReadOnly audioStandIn As New AudioStandIn

        Public Shadows ReadOnly Property Audio As AudioStandIn
            Get
                Return audioStandIn
            End Get
        End Property
    End Class
End Namespace

Public Class AudioStandIn

    Public Sub Play(ByVal location As String)
        If Not IO.File.Exists(location) Then Throw New IO.FileNotFoundException("Could not find file '" & location & "'.", location)
        Dim player As New System.Media.SoundPlayer(location)
        player.Load()
        If IO.Directory.Exists("/dev/snd") AndAlso IO.Directory.GetFiles("/dev/snd", "pcm*").Length > 0 Then player.Play()
    End Sub

End Class
