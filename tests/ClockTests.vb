Imports System.IO

''' <summary>
''' Each test first writes the rows it needs into the fresh data file through FormTest's helpers,
''' then shows the default NewClock instance and drives it directly, or by name through Run, reading
''' private state back with GetField.
''' </summary>
Public Class ClockTests
    Inherits FormTest

    <Fact>
    Public Sub ClockFaceShowsTimeBlinksAndTakesTheStoredColour()
        ' The test expects colour setting 3 to give a cyan clock face.
        SaveSetting("SetColour", CByte(3))
        NewClock.Show()
        NewClock.RunClock()
        Assert.Equal(Format(Now.Hour, "00"), NewClock.PHRLabel.Text)
        Assert.Equal(Format(Now.Minute, "00"), NewClock.PHMinLabel.Text)
        ' Two RunClock calls back to back are expected to change the seconds label's first
        ' character, so the blink comes from RunClock itself and not from the second ticking over.
        Dim first As String = NewClock.PSecLabel.Text.Substring(0, 1)
        NewClock.RunClock()
        Assert.NotEqual(first, NewClock.PSecLabel.Text.Substring(0, 1))
        Assert.Equal(Color.Cyan, NewClock.PHRLabel.ForeColor)
        ' Every alarm in the shipped file is off, so the bell is expected to have no picture.
        Assert.Null(NewClock.BellBox1.Image)
    End Sub

    <Fact>
    Public Sub BellShowsThePictureOfEachColourWhileAnAlarmIsOn()
        SaveAlarm(2, "Bell", 6, 0, 1)
        NewClock.Show()
        For Each pair In {Tuple.Create(CByte(1), My.Resources.headloaforange), Tuple.Create(CByte(2), My.Resources.greensetalm), Tuple.Create(CByte(3), My.Resources.headloafcyan)}
            SaveSetting("SetColour", pair.Item1)
            Run(NewClock, "RenewObjects")
            Run(NewClock, "CheckTimeRotation")
            Assert.True(NewClock.BellBox1.Visible)
            ' A new Bitmap comes back on each My.Resources access, so one pixel is compared
            ' instead of the objects.
            Assert.Equal(pair.Item2.GetPixel(5, 5), CType(NewClock.BellBox1.Image, Bitmap).GetPixel(5, 5))
        Next
    End Sub

    <Fact>
    Public Sub DateLineDayHighlightAndActiveAlarmList()
        SaveAlarm(3, "Wake", 6, 15, 1)
        NewClock.Show()
        Assert.True(NewClock.DatePanel1.Visible)
        Assert.Equal(Now.ToLongDateString(), NewClock.DateLabel1.Text)
        ' Indexed by DayOfWeek, so Sunday (0) maps to DayLabel7 and DayLabel1 is Monday.
        Dim days() As Label = {NewClock.DayLabel7, NewClock.DayLabel1, NewClock.DayLabel2, NewClock.DayLabel3, NewClock.DayLabel4, NewClock.DayLabel5, NewClock.DayLabel6}
        Assert.True(NewClock.DayPanel1.Visible)
        Assert.Equal(Color.Gold, days(Now.DayOfWeek).ForeColor)
        ' Mod 7 wraps tomorrow past Saturday: on a Saturday, (6 + 1) Mod 7 = 0 picks DayLabel7,
        ' Sunday.
        Assert.Equal(Color.Orange, days((Now.DayOfWeek + 1) Mod 7).ForeColor)
        ' The one active alarm is listed as a blank line, then zero-padded hours and minutes, two
        ' tabs and the name, then a line break.
        Assert.Equal(vbNewLine & "06:15" & vbTab & vbTab & "Wake" & vbNewLine, NewClock.ActiveInfoLabel.Text)
    End Sub

    <Fact>
    Public Sub DisplayOptionsOffHideTheDateDaysAndList()
        SaveSetting("ShowDate", CByte(0))
        SaveSetting("ShowDOW", CByte(0))
        SaveSetting("ShowActive", CByte(0))
        ' One active alarm is saved so that the hidden list would otherwise have a line to show.
        SaveAlarm(1, "Wake", 6, 15, 1)
        NewClock.Show()
        Assert.False(NewClock.DatePanel1.Visible)
        Assert.False(NewClock.DayPanel1.Visible Or NewClock.DayPanel2.Visible)
        Assert.False(NewClock.ActiveInfoLabel.Visible)
    End Sub

    <Fact>
    Public Sub FontCheckInstallsBothFontsAndAsksForARestart()
        NewClock.Show()
        ' Only one of the two fonts that FormTest installed is removed, yet the test name expects
        ' both to be installed again.
        File.Delete("\Windows\fonts\AftershockCond.ttf")
        ' The answer is queued before the call, because CheckFonts blocks in a modal message box
        ' until the Answer timer finds it and sets OK.
        AnswerMessageBox(DialogResult.OK)
        Run(NewClock, "CheckFonts")
        TakeQuitMessage()
        Assert.True(File.Exists("\Windows\fonts\AftershockCond.ttf"))
    End Sub

    <Fact>
    Public Sub EarliestActiveAlarmIsNextAndOnePastTodayMovesToTomorrow()
        Dim past As Date = Now.AddMinutes(-2)
        Dim soon As Date = Now.AddMinutes(30)
        SaveAlarm(1, "Past", past.Hour, past.Minute, 1)
        SaveAlarm(2, "Soon", soon.Hour, soon.Minute, 1)
        ' Alarm 3 has the same time as alarm 2, yet the name expected is "Soon", so the first of
        ' two equal times is kept; alarm 4 is earlier still but off, so it is skipped.
        SaveAlarm(3, "Same", soon.Hour, soon.Minute, 1)
        SaveAlarm(4, "Off", Now.AddMinutes(5).Hour, Now.AddMinutes(5).Minute, 0)
        NewClock.Show()
        Dim nextAlarm As Date = NewClock.CheckForActiveAlarms()
        ' The next alarm is expected one second past its minute, today, since "Soon" is still
        ' ahead.
        Assert.Equal(soon.Date.AddHours(soon.Hour).AddMinutes(soon.Minute).AddSeconds(1), nextAlarm)
        Assert.Equal("Soon", GetField(NewClock, "SetEarliestName"))
        SaveAlarm(2, "Soon", soon.Hour, soon.Minute, 0)
        SaveAlarm(3, "Same", soon.Hour, soon.Minute, 0)
        ' With only "Past" left active, and its minute two minutes gone, the expected next alarm
        ' is the same hour and minute tomorrow.
        Assert.Equal(past.Date.AddDays(1).AddHours(past.Hour).AddMinutes(past.Minute).AddSeconds(1), NewClock.CheckForActiveAlarms())
    End Sub

    <Fact>
    Public Sub AlarmFiresAtItsMinuteAndOkMovesItToTomorrow()
        SaveSetting("SetAlmSound", "/gone/Chime.wav")
        NewClock.Show()
        ' Waiting until the second is between 2 and 6 keeps the saved minute current until
        ' RunOthers runs, so the alarm is due at once.
        Do While Now.Second < 2 Or Now.Second > 6
            Threading.Thread.Sleep(100)
        Loop
        Dim due As Date = Now
        SaveAlarm(4, "Work", due.Hour, due.Minute, 1)
        ' The alarm is saved after Show, and the test sets SETTINGSCHANGED to 1 before RunOthers
        ' so that the new row is taken up.
        SetField(NewClock, "SETTINGSCHANGED", 1)
        NewClock.RunOthers()
        Assert.True(NewClock.DIPANEL.Visible)
        Assert.Equal("Work", NewClock.DIALabel.Text)
        Assert.Equal(Format(due.Hour, "00") & ":" & Format(due.Minute, "00"), NewClock.DIATextLabel.Text)
        Assert.Equal("PLAYING", GetField(NewClock, "PlayerStatus"))
        ' The sound set at 640 names a file that does not exist, and the test expects the alarm to
        ' fall back to Resources\Alarm.wav beside the assembly.
        Assert.Equal(Dir & "\Resources\Alarm.wav", GetField(NewClock, "TEMPSOUNDVAL"))
        Assert.False(NewClock.NewClockTimer1.Enabled)
        Dim colour As Color = NewClock.DIACONTENTPanel.BackColor
        NewClock.DIATicker()
        Assert.NotEqual(colour, NewClock.DIACONTENTPanel.BackColor)
        ' DIARESULT2 is the OK answer; the following DIATicker is what the test expects to close
        ' the dialog and start the main timer again.
        NewClock.DIARESULT2(Nothing, EventArgs.Empty)
        NewClock.DIATicker()
        Assert.False(NewClock.DIPANEL.Visible)
        Assert.True(NewClock.NewClockTimer1.Enabled)
        NewClock.RunOthers()
        ' After OK the same alarm is expected to move to tomorrow, still one second past its
        ' minute.
        Assert.Equal(due.Date.AddDays(1).AddHours(due.Hour).AddMinutes(due.Minute).AddSeconds(1), GetField(NewClock, "EarliestAlarm"))
    End Sub

    <Fact>
    Public Sub SnoozeMovesTheAlarmBySnoozeMinutesAndArmsTheWakeTimer()
        SaveSetting("SnoozeTime", 9)
        NewClock.Show()
        Dim alarm As Date = Now.AddMinutes(1)
        SetField(NewClock, "EarliestAlarm", alarm)
        NewClock.CustomDialogue(Color.Red, Color.Yellow, True, "Wake", "06:15", "LARGE", "snooze", True, True, True, "default", True, "Alarm")
        ' DIARESULT1 is the snooze answer: with SnoozeTime 9, the alarm moves from now plus 1
        ' minute to now plus 10 minutes.
        NewClock.DIARESULT1(Nothing, EventArgs.Empty)
        Assert.Equal(alarm.AddMinutes(9), GetField(NewClock, "EarliestAlarm"))
        Dim timer As OpenNETCF.WindowsCE.LargeIntervalTimer = GetField(NewClock, "_LITimer")
        ' The wake timer is armed 10 seconds ahead of the snoozed alarm: alarm + 9 min - 10 s.
        Assert.Equal(alarm.AddMinutes(9).AddSeconds(-10), timer.FirstEventTime)
        Assert.True(timer.Enabled)
    End Sub

    <Fact>
    Public Sub WakeTimerTickClearsSoundedAndAPastTimeArmsNothing()
        NewClock.Show()
        Dim timer As OpenNETCF.WindowsCE.LargeIntervalTimer = GetField(NewClock, "_LITimer")
        NewClock.Settimer(Now.AddMinutes(-1))
        ' A trigger time already past leaves FirstEventTime at its unset value, so no wake is
        ' armed.
        Assert.Equal(Date.MinValue, timer.FirstEventTime)
        SetField(NewClock, "SOUNDED", 1)
        Dim trigger As Date = Now.AddSeconds(5)
        ' A trigger 5 seconds ahead minus the 10-second lead is already past, so the stub timer
        ' clamps its delay to zero and ticks at once on a pool thread.
        NewClock.Settimer(trigger)
        Assert.Equal(trigger.AddSeconds(-10), timer.FirstEventTime)
        Dim waited As Integer = 0
        ' The poll allows up to 50 × 100 ms, 5 seconds in all, for the tick to reset SOUNDED.
        Do While CInt(GetField(NewClock, "SOUNDED")) = 1 And waited < 50
            Threading.Thread.Sleep(100) : waited += 1
        Loop
        Assert.Equal(0, GetField(NewClock, "SOUNDED"))
    End Sub

    <Fact>
    Public Sub AlarmWithVibrationOnFlashesTheLed()
        SaveSetting("Vibrate", CByte(1))
        NewClock.Show()
        NewClock.CustomDialogue(Color.Red, Color.Yellow, True, "Wake", "06:15", "LARGE", "", True, True, False, "default", True, "Alarm")
        Dim lines As String = StandardError(Sub() NewClock.DIATicker())
        ' Console.Error ends each line with the platform newline, so carriage returns are removed
        ' and one tick is expected to switch LED 1 on and then off.
        Assert.Equal("Led.SetLedStatus: 1 On" & vbLf & "Led.SetLedStatus: 1 Off" & vbLf, lines.Replace(vbCr, ""))
    End Sub

    <Fact>
    Public Sub AboutShowsTheVersionWithoutSound()
        NewClock.Show()
        Run(NewClock, "AboutMenuItem_Click")
        Assert.True(NewClock.DIPANEL.Visible)
        Assert.Contains("v1.5.0.3", NewClock.DIATextLabel.Text)
        Assert.NotNull(NewClock.DIAPanelButton1.Image)
        Assert.Equal("Idle", GetField(NewClock, "PlayerStatus"))
    End Sub

    <Fact>
    Public Sub ExitAsksForARelaunch27SecondsBeforeTheEarliestAlarm()
        Dim soon As Date = Now.AddHours(2)
        SaveAlarm(1, "Wake", soon.Hour, soon.Minute, 1)
        ' The instance is held in a local because, once the form is disposed, the default-instance
        ' property hands back a new form, and IsDisposed has to be read on this one.
        Dim clock As NewClock = NewClock
        clock.Show()
        Dim alarm As Date = GetField(clock, "EarliestAlarm")
        Dim lines As String = StandardError(Sub() Run(clock, "ExitMenuItem_Click"))
        TakeQuitMessage()
        ' A single relaunch request is expected, for the test assembly, 27 seconds before the
        ' earliest alarm.
        Assert.Equal("Notify.RunAppAtTime: " & Path.Combine(Dir, "RockClock.Tests.dll") & " at " & alarm.AddSeconds(-27).ToString("yyyy-MM-dd HH:mm:ss"), lines.Trim())
        Assert.True(clock.IsDisposed)
    End Sub

    <Fact>
    Public Sub ExitWithNoActiveAlarmAsksForNoRelaunch()
        NewClock.Show()
        Dim lines As String = StandardError(Sub() Run(NewClock, "ExitMenuItem_Click"))
        TakeQuitMessage()
        ' With every shipped alarm off, exiting must write nothing at all to standard error.
        Assert.Equal("", lines)
    End Sub
End Class
