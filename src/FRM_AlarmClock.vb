Public Class FRM_AlarmClock

    Private Ringing As Boolean

    Private Sub TIMER_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TIMER.Tick
        LBL_Time.Text = DateTime.Now.ToLongTimeString
        If CHK_SetAlarm.Checked = True Then

            ' Both sides use the long time format, so this matches only during that exact second;
            ' the ring starts once in it, and loops on until ALARM ON is unticked.
            If DTP_Time.Text = DateTime.Now.ToLongTimeString AndAlso Not Ringing Then
                Ringing = True
                My.Computer.Audio.Play(My.Resources.ringout, AudioPlayMode.BackgroundLoop)
            End If
        Else
            ' Runs on every tick while unchecked, and is the only place the looping ring stops.
            Ringing = False
            My.Computer.Audio.Stop()
        End If
    End Sub
End Class
