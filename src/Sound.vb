''' <summary>
''' The program's sounds: short wave files played as feedback, without waiting for them.
''' </summary>
Public Module Sound

    ''' <summary>
    ''' Starts playing a wave file and returns at once; a missing file or sound device is skipped quietly. The sound
    ''' plays on a thread of its own: on a machine without a sound device Mono's player never returns, and a pool
    ''' thread (SoundPlayer.Play) would be lost to the rest of the program.
    ''' </summary>
    Public Sub PlayWaveFile(ByVal vWaveFile As String)
        If Not IO.File.Exists(vWaveFile) Then Exit Sub
        Dim vThread As New Threading.Thread(
            Sub()
                Try
                    Using vPlayer As New System.Media.SoundPlayer(vWaveFile)
                        vPlayer.PlaySync()
                    End Using
                Catch ex As Exception
                End Try
            End Sub)
        vThread.IsBackground = True
        vThread.Start()
    End Sub

End Module
