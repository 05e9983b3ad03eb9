'-----------------------------------------------------------
'　サウンド　WAV ファイルを鳴らす
'-----------------------------------------------------------
Public Class Sound
    ''' <summary>
    ''' Starts the WAV file and returns at once. Like the device's own call, a file that is not
    ''' there plays nothing.
    ''' </summary>
    Sub Play(ByVal fileName As String)
        If IO.File.Exists(fileName) Then
            Player(fileName).Play()
        End If
    End Sub
    ''' <summary>
    ''' Plays the WAV file and returns when it has played.
    ''' </summary>
    Sub Playw(ByVal fileName As String)
        If IO.File.Exists(fileName) Then
            Player(fileName).PlaySync()
        End If
    End Sub
    ' Mono's SoundPlayer takes no path with backslashes, but a stream read from that path plays.
    Private Function Player(ByVal fileName As String) As Media.SoundPlayer
        Player = New Media.SoundPlayer(New IO.MemoryStream(IO.File.ReadAllBytes(fileName)))
    End Function
End Class
