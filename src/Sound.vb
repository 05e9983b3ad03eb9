'-----------------------------------------------------------
'　サウンド　WAV ファイルを鳴らす
'-----------------------------------------------------------
Public Class Sound
    ' Like the device's own call, a file that is not there plays nothing. Mono's SoundPlayer
    ' takes no path with backslashes, but a stream read from that path plays.
    Sub Play(ByVal fileName As String) '鳴らしてすぐ戻る
        If IO.File.Exists(fileName) Then
            Call New Media.SoundPlayer(New IO.MemoryStream(IO.File.ReadAllBytes(fileName))).Play()
        End If
    End Sub
    Sub Playw(ByVal fileName As String) '鳴り終わるまで待つ
        If IO.File.Exists(fileName) Then
            Call New Media.SoundPlayer(New IO.MemoryStream(IO.File.ReadAllBytes(fileName))).PlaySync()
        End If
    End Sub
End Class
