''' <summary>
''' Tests the Stopwatch and Countdown forms by calling their timer and button handlers by name
''' instead of waiting for real timers, so each helper step stands for one 10 ms interval. The
''' stopwatch tests advance both of that form's timers together and check the lap and total
''' displays. The countdown tests set the three pickers, start with CSSButton_Click, and step only
''' while Countdowntimer1 is enabled. Both classes also check that going back returns to NewClock
''' with its timer running.
''' </summary>
Public Class StopwatchTests
    Inherits FormTest

    ''' <summary>
    ''' Both timer handlers run in each step because the lap fields and the total fields are
    ''' expected to advance together.
    ''' </summary>
    Private Shared Sub Tick(times As Integer)
        For i As Integer = 1 To times
            Run(Stopwatch, "Stopwatch1_Tick")
            Run(Stopwatch, "Stopwatch2_Tick")
        Next
    End Sub

    <Fact>
    Public Sub StartAndStopRunBothCountsEveryTenMilliseconds()
        Stopwatch.Show()
        Run(Stopwatch, "SSButton_Click")
        Assert.True(Stopwatch.Stopwatch1.Enabled And Stopwatch.Stopwatch2.Enabled)
        Assert.Equal(10, Stopwatch.Stopwatch1.Interval)
        Run(Stopwatch, "SSButton_Click")
        Assert.False(Stopwatch.Stopwatch1.Enabled Or Stopwatch.Stopwatch2.Enabled)
    End Sub

    <Fact>
    Public Sub HundredTicksMakeOneSecond()
        Stopwatch.Show()
        Tick(100)
        ' After n steps the display shows n-1 hundredths: 100 steps read :00 :99, 6000 steps read
        ' 00:00 :59 :99, and step 6001 carries into 00:01 :00 :00.
        Assert.Equal({":00", ":99", ":00", ":99"}, {Stopwatch.TotSec.Text, Stopwatch.TotTS.Text, Stopwatch.Sec.Text, Stopwatch.TSBOX.Text})
        Tick(5900)
        Assert.Equal({"00:00", ":59", ":99"}, {Stopwatch.TotHrMin.Text, Stopwatch.TotSec.Text, Stopwatch.TotTS.Text})
        Tick(1)
        Assert.Equal({"00:01", ":00", ":00"}, {Stopwatch.TotHrMin.Text, Stopwatch.TotSec.Text, Stopwatch.TotTS.Text})
    End Sub

    <Fact>
    Public Sub LapsAreListedNewestFirstWithTheirTimeAndTheTotalRunsOn()
        Stopwatch.Show()
        Tick(250)
        Run(Stopwatch, "LapTimeButton1_Click")
        Tick(30)
        Run(Stopwatch, "LapTimeButton1_Click")
        Dim laps = Stopwatch.LapTimeBox1.Items
        ' The newest lap is listed first. 250 steps give 249 hundredths, shown as 00:00:02:49.
        ' Taking a lap zeroes the lap fields, so 30 more steps give 00:00:00:29, while the total
        ' reaches 279 hundredths and shows :02.
        Assert.Equal({"LAP #02", "LAP #01"}, {laps(0).Text, laps(1).Text})
        Assert.Equal({"00:00:00:29", "00:00:02:49"}, {laps(0).SubText, laps(1).SubText})
        Assert.Equal({"00:00", ":00", ":00"}, {Stopwatch.HrMin.Text, Stopwatch.Sec.Text, Stopwatch.TSBOX.Text})
        Assert.Equal(":02", Stopwatch.TotSec.Text)
    End Sub

    <Fact>
    Public Sub ResetZeroesBothCountsAndKeepsTheLaps()
        Stopwatch.Show()
        Tick(120)
        Run(Stopwatch, "LapTimeButton1_Click")
        Run(Stopwatch, "ResetButton1_Click")
        Assert.Equal({"00:00", ":00", ":00"}, {Stopwatch.TotHrMin.Text, Stopwatch.TotSec.Text, Stopwatch.TotTS.Text})
        ' One step after reset shows :00, the same n-1 offset as a fresh start, and the earlier
        ' lap stays listed.
        Tick(1)
        Assert.Equal(":00", Stopwatch.TotTS.Text)
        Assert.Single(Stopwatch.LapTimeBox1.Items)
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheLapsAndNumbersAgainFromOne()
        Stopwatch.Show()
        Run(Stopwatch, "LapTimeButton1_Click")
        Run(Stopwatch, "LapTimeButton1_Click")
        ' Clearing also restarts the lap numbering, so the next lap is #01 again.
        Run(Stopwatch, "ClrBox1_Click")
        Assert.Empty(Stopwatch.LapTimeBox1.Items)
        Run(Stopwatch, "LapTimeButton1_Click")
        Assert.Equal("LAP #01", Stopwatch.LapTimeBox1.Items(0).Text)
    End Sub

    <Fact>
    Public Sub BackWhileRunningAsksAndNoKeepsItRunning()
        NewClock.Show()
        Stopwatch.Show()
        Run(Stopwatch, "SSButton_Click")
        ' Each answer is queued before MenuItem1_Click, whose confirmation box it replies to. No
        ' keeps the form shown and running, and Yes hides it, stops it and re-enables the clock
        ' timer.
        AnswerMessageBox(DialogResult.No)
        Run(Stopwatch, "MenuItem1_Click")
        Assert.True(Stopwatch.Visible And Stopwatch.Stopwatch1.Enabled)
        AnswerMessageBox(DialogResult.Yes)
        Run(Stopwatch, "MenuItem1_Click")
        Assert.False(Stopwatch.Visible Or Stopwatch.Stopwatch1.Enabled)
        Assert.True(NewClock.NewClockTimer1.Enabled)
    End Sub
End Class

Public Class CountdownTests
    Inherits FormTest

    Private Shared Sub Pick(hours As Integer, minutes As Integer, seconds As Integer)
        Countdown.HoursBox1.SelectedIndex = hours
        Countdown.MinutesBox1.SelectedIndex = minutes
        Countdown.SecondsBox1.SelectedIndex = seconds
        ' What CFormTimer1's next tick does, while it runs.
        If Countdown.CFormTimer1.Enabled Then Run(Countdown, "SortButtonGfx")
    End Sub

    Private Shared Sub Tick(times As Integer)
        For i As Integer = 1 To times
            ' Steps are skipped once the countdown timer stops, so extra steps after zero change
            ' nothing, just as a stopped timer would not tick.
            If Countdown.Countdowntimer1.Enabled Then Run(Countdown, "Countdowntimer1_Tick")
        Next
    End Sub

    Private Shared Function Shown() As String
        Return Countdown.CHourBox.Text & Countdown.CMinBox.Text & Countdown.CSecondsBox.Text & Countdown.CTSBOX.Text
    End Function

    <Fact>
    Public Sub CountdownRunsFromThePickedTime()
        Countdown.Show()
        Pick(1, 2, 3)
        Run(Countdown, "CSSButton_Click")
        Assert.True(Countdown.Countdowntimer1.Enabled)
        Assert.Equal(10, Countdown.Countdowntimer1.Interval)
        Tick(2)
        Assert.Equal("01:02:02:98", Shown())
    End Sub

    <Fact>
    Public Sub PauseKeepsTheRemainingTimeAndResumeCountsOnFromIt()
        Countdown.Show()
        Pick(0, 2, 0)
        Run(Countdown, "CSSButton_Click")
        Tick(3000)
        ' 3000 steps are 30 seconds, leaving 1:30 of the 2:00 picked. Pausing freezes that value,
        ' and two steps after resuming give 1:29:98.
        Assert.Equal("00:01:30:00", Shown())
        Run(Countdown, "CSSButton_Click")
        Assert.False(Countdown.Countdowntimer1.Enabled)
        Assert.Equal("00:01:30:00", Shown())
        Run(Countdown, "CSSButton_Click")
        Tick(2)
        Assert.Equal("00:01:29:98", Shown())
    End Sub

    <Fact>
    Public Sub ResetThenANewPickStartsACountdownOfTheNewLength()
        Countdown.Show()
        Pick(0, 5, 0)
        Run(Countdown, "CSSButton_Click")
        Tick(10)
        Run(Countdown, "CResetButton1_Click")
        ' Reset clears the display, and the next start must use the new one-minute pick rather
        ' than what was left of the five-minute run.
        Assert.Equal("00:00:00:00", Shown())
        Pick(0, 1, 0)
        Run(Countdown, "CSSButton_Click")
        Assert.False(Countdown.DIPANEL.Visible)
        Tick(2)
        Assert.Equal("00:00:59:98", Shown())
    End Sub

    <Fact>
    Public Sub ZeroAlertPlaysTheDefaultSoundWhenTheChosenOneIsGone()
        SaveSetting("SetAlmSound", "/gone/Chime.wav")
        Countdown.Show()
        Pick(0, 0, 1)
        Run(Countdown, "CSSButton_Click")
        ' One second is 100 steps, and the other 100 are skipped because the timer has stopped at
        ' zero and opened the alert panel.
        Tick(200)
        Assert.False(Countdown.Countdowntimer1.Enabled)
        Assert.True(Countdown.DIPANEL.Visible)
        Assert.Equal({"Countdown Alert", "ZERO"}, {Countdown.DIALabel.Text, Countdown.DIATextLabel.Text})
        Assert.Equal("PLAYING", GetField(Countdown, "PlayerStatus"))
        ' Because the chosen file is missing, the sound played is Alarm.wav from the Resources
        ' folder under Dir.
        Assert.Equal(Dir & "\Resources\Alarm.wav", GetField(Countdown, "TEMPSOUNDVAL"))
        ' The dismiss handler and one alert tick are called directly. After them the panel is
        ' closed and the pickers and CFormTimer1 are restored, so a new two-second countdown runs
        ' normally.
        Countdown.DIARESULT2(Nothing, EventArgs.Empty)
        Countdown.DIATicker()
        Assert.False(Countdown.DIPANEL.Visible)
        Assert.True(Countdown.CPanel1.Visible And Countdown.HoursBox1.Enabled And Countdown.CFormTimer1.Enabled)
        Pick(0, 0, 2)
        Run(Countdown, "CSSButton_Click")
        Tick(2)
        Assert.Equal("00:00:01:98", Shown())
    End Sub

    <Fact>
    Public Sub StartWithNothingPickedShowsTheAlertAtOnce()
        Countdown.Show()
        ' With nothing picked, start opens the alert at once and does not leave the countdown
        ' timer running.
        Run(Countdown, "CSSButton_Click")
        Assert.False(Countdown.Countdowntimer1.Enabled)
        Assert.True(Countdown.DIPANEL.Visible)
    End Sub

    <Fact>
    Public Sub BackReturnsToTheClock()
        NewClock.Show()
        Countdown.Show()
        NewClock.NewClockTimer1.Enabled = False
        Run(Countdown, "MenuItem1_Click")
        Assert.False(Countdown.Visible)
        Assert.True(NewClock.NewClockTimer1.Enabled)
    End Sub
End Class
