' Stand-in for winmm.dll, the Windows multimedia library, which Mono does not have: sndPlaySound
' plays the named wave file with System.Media.SoundPlayer, asynchronously for flag 1 (SND_ASYNC).
Module winmm

    Public Function sndPlaySound(ByVal lpszSoundName As String, ByVal uFlags As Long) As Long
        If Not System.IO.File.Exists(lpszSoundName) Then Return 0
        Dim player As New System.Media.SoundPlayer(lpszSoundName)
        If uFlags = 1 Then
            player.Play()
        Else
            player.PlaySync()
        End If
        Return 1
    End Function

End Module
