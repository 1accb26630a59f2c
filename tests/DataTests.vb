''' <summary>
''' Checks the data layer through the SQLite-backed adapters, starting each time from the fresh copy
''' of the shipped file that FormTest makes. The first test reads the single settings row and the
''' four alarms as shipped, all inactive at 7:00. The second edits alarm 3 and the snooze time
''' through NewClock's own data set and adapters, then reads both back through brand-new adapters,
''' so the values must have reached the file; alarm 2 must keep its name. The last shows every form
''' and checks that each listed picture box holds an image.
''' </summary>
Public Class DataTests
    Inherits FormTest

    <Fact>
    Public Sub ShippedFileHoldsTheDefaultSettingsAndFourAlarms()
        Dim row As RockClockDatabase1DataSet.RCSettingsRow = Settings()
        Assert.Equal({"default", "1", "10", "1", "1", "1", "1", "0"}, {row.SetAlmSound, CStr(row.SetColour), CStr(row.SnoozeTime), CStr(row.ShowActive), CStr(row.ShowDOW), CStr(row.ShowDate), CStr(row.ShowNext), CStr(row.Vibrate)})
        Dim alarms As RockClockDatabase1DataSet.RCAlarmsDataTable = FormTest.Alarms()
        Assert.Equal(4, alarms.Count)
        For id As Integer = 1 To 4
            Dim alarm As RockClockDatabase1DataSet.RCAlarmsRow = alarms.FindByAlarmID(id)
            Assert.Equal({"Alarm " & id, "7", "0", "0"}, {alarm.Alarm_Name, CStr(alarm.SetHour), CStr(alarm.SetMin), CStr(alarm.Active)})
        Next
    End Sub

    <Fact>
    Public Sub SavedChangesComeBackThroughNewAdapters()
        NewClock.RefreshDatabase()
        Dim alarm As RockClockDatabase1DataSet.RCAlarmsRow = NewClock.RockClockDatabase1DataSet.RCAlarms.FindByAlarmID(3)
        alarm.Alarm_Name = "Gym" : alarm.SetHour = 5 : alarm.SetMin = 45 : alarm.Active = 1
        NewClock.RcAlarmsTableAdapter1.Update(NewClock.RockClockDatabase1DataSet.RCAlarms)
        NewClock.RockClockDatabase1DataSet.RCSettings.FindBySetID(1).SnoozeTime = 7
        NewClock.RcSettingsTableAdapter1.Update(NewClock.RockClockDatabase1DataSet.RCSettings)
        Dim saved As RockClockDatabase1DataSet.RCAlarmsRow = Alarms().FindByAlarmID(3)
        Assert.Equal({"Gym", "5", "45", "1"}, {saved.Alarm_Name, CStr(saved.SetHour), CStr(saved.SetMin), CStr(saved.Active)})
        Assert.Equal("Alarm 2", Alarms().FindByAlarmID(2).Alarm_Name)
        Assert.Equal(7, Settings().SnoozeTime)
    End Sub

    <Fact>
    Public Sub EveryFormLoadsWithItsPictures()
        NewClock.Show()
        NewSettings.Show()
        Stopwatch.Show()
        Countdown.Show()
        For Each box As PictureBox In {NewSettings.Button1, NewSettings.Button4, Stopwatch.SSButton, Stopwatch.ClrBox1, Stopwatch.LapTimeButton1, Stopwatch.ResetButton1, Stopwatch.dialogback1, Countdown.CSSButton, Countdown.CResetButton1}
            Assert.NotNull(box.Image)
        Next
    End Sub
End Class
