''' <summary>
''' One of the program's sounds: a WAV file that Play() plays unless frmMain.MuteSounds is set or
''' the machine has no sound card.
''' </summary>
Public Class Sound
    Private Shared mVolume As Long = &HFFFFFFFFL
    Private ReadOnly mFileName As String
    ''' <summary>
    ''' False on a Unix machine without a sound card (no /dev/snd): there Mono's SoundPlayer never
    ''' ends the pool thread of a Play, which spins on.
    ''' </summary>
    Private Shared ReadOnly HasSoundDevice As Boolean = Environment.OSVersion.Platform <> PlatformID.Unix OrElse IO.Directory.Exists("/dev/snd")

    Public Sub New(ByVal fileName As String)
        mFileName = fileName
    End Sub

    Public Sub Play()
        If frmMain.MuteSounds OrElse Not HasSoundDevice Then Exit Sub
        Try
            Using player As New System.Media.SoundPlayer(mFileName)
                player.Play()
            End Using
        Catch ex As Exception
            ' A sound that cannot be played: the program goes on silently.
        End Try
    End Sub

    ''' <summary>The volume the Tools screen sets (both channel words of the waveOut volume).</summary>
    Public Shared ReadOnly Property Volume As Long
        Get
            Return mVolume
        End Get
    End Property

    Public Shared Function waveOutSetVolume(ByVal device As IntPtr, ByVal volume As Long) As Integer
        mVolume = volume
        Return 0
    End Function
End Class
