Public Class AlarmClockTests

    Private Shared ReadOnly PlayedFile As String = Path.Combine(Path.GetTempPath(), "alarmclock-played.raw")

    Shared Sub New()
        ' ALSA's default device writes what is played into PlayedFile, so that the ring can be seen.
        Dim conf As String = Path.Combine(Path.GetTempPath(), "alarmclock-alsa.conf")
        File.WriteAllText(conf, "pcm.!default { type file slave.pcm { type null } file """ & PlayedFile & """ format ""raw"" }")
        Environment.SetEnvironmentVariable("ALSA_CONFIG_PATH", conf)
    End Sub

    Private Shared Function Played() As Long
        Return If(File.Exists(PlayedFile), New FileInfo(PlayedFile).Length, 0)
    End Function

    ' Pumps the form's messages, so that its timer ticks, until done() holds or the time is up.
    Private Shared Function PumpUntil(ByVal done As Func(Of Boolean), ByVal milliseconds As Integer) As Boolean
        Dim deadline As DateTime = DateTime.Now.AddMilliseconds(milliseconds)
        Do While DateTime.Now < deadline
            Application.DoEvents()
            If done() Then Return True
            Threading.Thread.Sleep(5)
        Loop
        Return False
    End Function

    ' Sets the alarm that far from now with ALARM ON as given, and pumps until the ring is heard or 2.5 s pass; a heard ring
    ' must play on through the rest of its second, as one started over begins the played file anew.
    ' Then unticks ALARM ON and pumps on for a second, so that no ring outlives the check.
    Private Shared Function RingThenUntick(ByVal form As FRM_AlarmClock, ByVal alarmOn As Boolean, ByVal fromNow As TimeSpan) As Boolean
        File.Delete(PlayedFile)
        CType(form.Controls("DTP_Time"), DateTimePicker).Value = DateTime.Now.Add(fromNow)
        CType(form.Controls("CHK_SetAlarm"), CheckBox).Checked = alarmOn
        Dim rang As Boolean = PumpUntil(Function() Played() > 0, 2500)
        Dim heard As Long = 0
        Assert.False(rang AndAlso PumpUntil(Function()
                                                If Played() < heard Then Return True
                                                heard = Played()
                                                Return False
                                            End Function, 1000))
        CType(form.Controls("CHK_SetAlarm"), CheckBox).Checked = False
        PumpUntil(Function() False, 1000)
        Return rang
    End Function

    <Fact>
    Public Sub StartOpensAndStaysUp()
        Dim exe As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ALARMCLOCK.exe")
        Using program As Process = Process.Start("mono", """" & exe & """")
            Dim died As Boolean = program.WaitForExit(5000)
            If Not died Then program.Kill()
            Assert.False(died)
        End Using
    End Sub

    <Fact>
    Public Sub ShowsTheCurrentTime()
        Using form As New FRM_AlarmClock
            form.Show()
            Assert.True(PumpUntil(Function() form.Controls("LBL_Time").Text = DateTime.Now.ToLongTimeString, 2000))
        End Using
    End Sub

    <Fact>
    Public Sub RingsOnlyAtTheSetSecondWithAlarmOn()
        Using form As New FRM_AlarmClock
            form.Show()
            Assert.False(RingThenUntick(form, False, TimeSpan.FromSeconds(1)))
            Assert.False(RingThenUntick(form, True, TimeSpan.FromHours(1)))
            Assert.True(RingThenUntick(form, True, TimeSpan.FromSeconds(1)))
        End Using
    End Sub

    <Fact>
    Public Sub UntickingAlarmOnSilencesTheRing()
        Using form As New FRM_AlarmClock
            form.Show()
            Assert.True(RingThenUntick(form, True, TimeSpan.FromSeconds(1)))
            Dim stopped As Long = Played()
            PumpUntil(Function() False, 500)
            Assert.Equal(stopped, Played())
        End Using
    End Sub
End Class
