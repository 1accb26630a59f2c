Imports System.IO

Public Class SettingsTests
    Inherits FormTest

    ''' <summary>
    ''' Shows the form and then runs its Activated handler, so anything a test seeds with SaveAlarm
    ''' or SaveSetting must be stored before this call to be what the form displays.
    ''' </summary>
    Private Sub Open()
        NewSettings.Show()
        Run(NewSettings, "NewSettings_Activated")
    End Sub

    <Fact>
    Public Sub AlarmDialogOpensOnTheStoredTimeAndOkSavesNameHourAndMinute()
        ' Seeds alarm 2 with hour 7 and minute 30; each picker's SelectedIndex is the hour or
        ' minute itself, so index 7 means hour 7.
        SaveAlarm(2, "Alarm 2", 7, 30, 0)
        Open()
        Run(NewSettings, "Panel2_Click")
        Assert.True(NewSettings.SetAlarmPanel.Visible)
        Assert.Equal(7, NewSettings.TouchListBox1.SelectedIndex)
        Assert.Equal(30, NewSettings.TouchListBox2.SelectedIndex)
        NewSettings.TouchListBox1.SelectedIndex = 6
        NewSettings.TouchListBox2.SelectedIndex = 15
        NewSettings.NAMEBOX.Text = "Wake"
        Run(NewSettings, "OKBox1_Click_1")
        Assert.False(NewSettings.SetAlarmPanel.Visible)
        ' Picker indexes 6 and 15 appear on the label zero-padded as 06:15, while the row keeps
        ' the plain numbers 6 and 15.
        Assert.Equal("06:15", NewSettings.P2L2.Text)
        Dim row As RockClockDatabase1DataSet.RCAlarmsRow = Alarms().FindByAlarmID(2)
        Assert.Equal({"Wake", "6", "15"}, {row.Alarm_Name, CStr(row.SetHour), CStr(row.SetMin)})
    End Sub

    <Fact>
    Public Sub SliderSwitchesAnAlarmOnAndOff()
        Open()
        Run(NewSettings, "Panel1Image_Click")
        Assert.Equal(1, Alarms().FindByAlarmID(1).Active)
        Run(NewSettings, "Panel1Image_Click")
        Assert.Equal(0, Alarms().FindByAlarmID(1).Active)
    End Sub

    <Fact>
    Public Sub SnoozeTimeSavesThePickAndNoPickStoresTen()
        SaveSetting("SnoozeTime", 12)
        Open()
        Run(NewSettings, "Panel6_Click")
        Assert.True(NewSettings.TouchListBox3.Visible)
        Assert.Equal(12, NewSettings.TouchListBox3.SelectedIndex)
        ' The picked index is stored as the number of minutes, so index 5 saves 5 and the label
        ' reads 5 minutes.
        NewSettings.TouchListBox3.SelectedIndex = 5
        Run(NewSettings, "OKBox1_Click_1")
        Assert.Equal(5, Settings().SnoozeTime)
        Assert.Equal("5 minutes", NewSettings.P6L2.Text)
        Run(NewSettings, "Panel6_Click")
        ' Index -1 means nothing is picked, and OK then stores 10.
        NewSettings.TouchListBox3.SelectedIndex = -1
        Run(NewSettings, "OKBox1_Click_1")
        Assert.Equal(10, Settings().SnoozeTime)
    End Sub

    <Fact>
    Public Sub ChosenWavIsStoredAndShownByName()
        Dim wav As String = Path.Combine(Dir, "Resources", "Alarm.wav")
        Open()
        ' The answer is queued before Panel5_Click because the Open dialog it fills is shown from
        ' inside that handler.
        AnswerFileDialog(wav)
        Run(NewSettings, "Panel5_Click")
        Assert.Equal(wav, Settings().SetAlmSound)
        Assert.Equal("Alarm.wav", NewSettings.P5L2.Text)
    End Sub

    ''' <summary>Types a file name into the next file dialog and clicks Open.</summary>
    Private Shared Sub AnswerFileDialog(file As String)
        ' The dialog is recognised by its Open caption, and the file-name field is taken to be the
        ' first ComboBox whose text is empty.
        Answer(Function(form) form.Text = "Open",
               Sub(form)
                   form.Controls.OfType(Of ComboBox)().First(Function(box) box.Text = "").Text = file
                   form.Controls.OfType(Of Button)().First(Function(button) button.Text = "Open").PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub PreviewOfAMissingSoundFallsBackToDefault()
        SaveSetting("SetAlmSound", "/gone/Chime.wav")
        Open()
        Assert.Equal("Chime.wav", NewSettings.P5L2.Text)
        ' Previewing a file that does not exist switches the label to default but leaves the
        ' stored path unchanged.
        Run(NewSettings, "Panel5Image_Click")
        Assert.Equal("default", NewSettings.P5L2.Text)
        Assert.Equal("/gone/Chime.wav", Settings().SetAlmSound)
    End Sub

    <Fact>
    Public Sub SilenceTurnsEveryAlarmOff()
        SaveAlarm(1, "A", 6, 0, 1)
        SaveAlarm(3, "C", 8, 0, 1)
        Open()
        ' Every alarm row must end inactive, including the two seeded as active, and the form's
        ' SETTINGSPAGE field must read 1 afterwards.
        Run(NewSettings, "Button3_Click")
        Assert.All(Alarms(), Sub(row) Assert.Equal(0, row.Active))
        Assert.Equal(1, GetField(NewSettings, "SETTINGSPAGE"))
    End Sub

    <Fact>
    Public Sub OkSavesAndReturnsToTheClock()
        Open()
        NewClock.NewClockTimer1.Enabled = False
        Run(NewSettings, "Button4_Click")
        Assert.False(NewSettings.Visible)
        Assert.True(NewClock.Visible)
        Assert.True(NewClock.NewClockTimer1.Enabled)
    End Sub

    <Fact>
    Public Sub DisplayPageSwitchesEachOptionAndSavesIt()
        Open()
        ' Button2_Click moves to the display page, where the first row is relabelled and the same
        ' slider handlers toggle display settings instead of alarms.
        Run(NewSettings, "Button2_Click")
        Assert.Equal("Show Current Date", NewSettings.P1L1.Text)
        ' After one click each, the four show options must read 0 and Vibrate 1, while alarm 1
        ' stays 0, so this page's sliders must not touch the alarm table.
        For Each slider As String In {"Panel1Image_Click", "Panel2Image_Click", "Panel4Image_Click", "Panel5Image_Click", "Panel6Image_Click"}
            Run(NewSettings, slider)
        Next
        Dim row As RockClockDatabase1DataSet.RCSettingsRow = Settings()
        Assert.Equal({0, 0, 0, 0, 1}, {CInt(row.ShowDate), row.ShowDOW, row.ShowActive, row.ShowNext, row.Vibrate})
        Assert.Equal(0, Alarms().FindByAlarmID(1).Active)
    End Sub

    <Fact>
    Public Sub ColourCyclesOrangeGreenCyanOrange()
        Open()
        Run(NewSettings, "Button2_Click")
        Assert.Equal("Orange", NewSettings.P3L2.Text)
        For Each colour As String In {"Green", "Cyan", "Orange"}
            Run(NewSettings, "Panel3Image_Click")
            Assert.Equal(colour, NewSettings.P3L2.Text)
        Next
        ' After a full cycle back to Orange, the stored colour value is 1.
        Assert.Equal(1, Settings().SetColour)
    End Sub

    <Fact>
    Public Sub DownShowsTheLastRowAndUpTheFirst()
        Open()
        Run(NewSettings, "Button6_Click")
        ' AutoScrollPosition.Y is negative once the panel is scrolled down, and the last row must
        ' then lie wholly inside the visible area.
        Assert.True(NewSettings.ContentPanel.AutoScrollPosition.Y < 0)
        Assert.True(NewSettings.ContentPanel.ClientRectangle.Contains(NewSettings.Panel6.Bounds))
        Run(NewSettings, "Button5_Click")
        Assert.Equal(0, NewSettings.ContentPanel.AutoScrollPosition.Y)
    End Sub
End Class
