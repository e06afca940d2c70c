' Stand-in for one member of Visual Basic's run-time library, compiled into Ethaba:
' My.Computer.Audio.Play(location, playMode). Under Mono the library's Play returns at once and
' reads the file on a pool thread, where a missing file ends the whole program. This one reads the
' sound before it returns, so a missing or unreadable file throws on the caller's thread as in the
' .NET Framework, then hands it on to System.Media.SoundPlayer to play in the mode asked for.
Namespace My

    Partial Friend Class MyComputer

        Private ReadOnly ReadFirstAudio As New ReadFirstAudio()

        Public Shadows ReadOnly Property Audio As ReadFirstAudio
            Get
                Return ReadFirstAudio
            End Get
        End Property

    End Class

    Friend Class ReadFirstAudio
        Inherits Microsoft.VisualBasic.Devices.Audio

        Public Shadows Sub Play(ByVal location As String, ByVal playMode As AudioPlayMode)
            Dim Player As New System.Media.SoundPlayer(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(location)))
            Select Case playMode
                Case AudioPlayMode.WaitToComplete
                    Player.PlaySync()
                Case AudioPlayMode.BackgroundLoop
                    Player.PlayLooping()
                Case Else
                    Player.Play()
            End Select
        End Sub

    End Class

End Namespace
