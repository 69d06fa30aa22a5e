''' <summary>
''' The program's sounds: short wave files played as feedback, without waiting for them.
''' </summary>
Public Module Sound

    ''' <summary>Starts playing a wave file and returns at once; a missing file or sound device is skipped quietly.</summary>
    Public Sub PlayWaveFile(ByVal vWaveFile As String)
        Try
            If IO.File.Exists(vWaveFile) Then
                Dim vPlayer As New System.Media.SoundPlayer(vWaveFile)
                vPlayer.Play()
            End If
        Catch ex As Exception
        End Try
    End Sub

End Module
