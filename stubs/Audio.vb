' Stand-in for My.Computer.Audio's Play and Stop, compiled into the program. Under Mono, a Stop that
' comes before SoundPlayer.PlayLooping's thread has begun is lost, and that loop never ends.
' This one plays one sound at a time: its loop ends once Stop or the next Play replaces its player.
Namespace My

    Partial Friend Class MyComputer

        Private ReadOnly m_Audio As New Audio

        Public Shadows ReadOnly Property Audio() As Audio
            Get
                Return m_Audio
            End Get
        End Property
    End Class

    Friend Class Audio

        Private m_Player As System.Media.SoundPlayer

        Public Sub Play(ByVal data As System.IO.Stream, ByVal playMode As AudioPlayMode)
            Dim player As New System.Media.SoundPlayer(data)
            [Stop]()
            m_Player = player
            Dim sound As New System.Threading.Thread(
                Sub()
                    Do
                        player.PlaySync()
                    Loop While playMode = AudioPlayMode.BackgroundLoop AndAlso m_Player Is player
                End Sub)
            sound.IsBackground = True
            sound.Start()
            If playMode = AudioPlayMode.WaitToComplete Then sound.Join()
        End Sub

        Public Sub [Stop]()
            Dim player As System.Media.SoundPlayer = m_Player
            m_Player = Nothing
            If player IsNot Nothing Then player.Stop()
        End Sub
    End Class
End Namespace
