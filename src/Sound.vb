''' <summary>
''' The program's sounds: short wave files played as feedback, without waiting for them.
''' </summary>
Public Module Sound

    ' The thread of the sound still playing.
    Private vPlaying As Threading.Thread

    ''' <summary>
    ''' Starts playing a wave file and returns at once; a missing file or sound device is skipped quietly, and so is a
    ''' sound asked for while another still plays. The sound plays on a thread of its own: on a machine without a sound
    ''' device Mono's player never returns and keeps its thread busy, so a pool thread (SoundPlayer.Play) would be
    ''' lost to the rest of the program, and a thread for every sound would take the processor from it.
    ''' </summary>
    Public Sub PlayWaveFile(ByVal vWaveFile As String)
        If Not IO.File.Exists(vWaveFile) Then Exit Sub
        If vPlaying IsNot Nothing AndAlso vPlaying.IsAlive Then Exit Sub
        vPlaying = New Threading.Thread(
            Sub()
                Try
                    Using vPlayer As New System.Media.SoundPlayer(vWaveFile)
                        vPlayer.PlaySync()
                    End Using
                Catch ex As Exception
                End Try
            End Sub)
        vPlaying.IsBackground = True
        vPlaying.Start()
    End Sub

End Module
