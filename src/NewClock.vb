' Runs a full-screen clock form on a Windows CE device that shows the time, date, weekday and
' alarm details and sounds up to four alarms read from a typed dataset. One form timer drives
' RunClock, RunOthers, ShowDayPanel and CheckTimeRotation. RunOthers reloads data and recomputes
' the earliest alarm only while SETTINGSCHANGED is 1, and raises the alarm dialogue during the
' first ten seconds of that alarm's minute. Settimer arms OpenNETCF large-interval timers that
' force power on just before an alarm, and exiting schedules a relaunch before it. Alarms and the
' about box share one in-form dialogue panel whose purpose, flashing borders and looping sound are
' kept in form-level fields until a button closes it.
Imports System.Runtime.InteropServices
Imports System.Diagnostics
Imports Microsoft.VisualBasic
Imports System.Drawing
Imports System.IO
Public Class NewClock
    Private PROGVERSION As String = "v1.5.0.3"
    'Declare as globals
    Dim FullAppName As String = System.Reflection.Assembly.GetExecutingAssembly().Location
    Dim AppPathOnly As String = System.IO.Path.GetDirectoryName(FullAppName)
    Dim SetID As BindingManagerBase
    Dim SettingsRow As RockClockDatabase1DataSet.RCSettingsRow
    Dim SettingsName As String
    Dim ShowActiveAlarms, ShowNextAlarm, ShowDayOfWeek, ShowDateBox As Integer
    Dim StoredFGColor As Integer
    Dim VibrateSwitch As Integer
    Dim ChosenNoise As String
    ''' <summary>
    ''' Set to 1 once the current alarm minute has raised its dialogue, so the ten-second window in
    ''' RunOthers fires it only once; cleared after second 10 and by both wake-timer handlers.
    ''' </summary>
    Dim SOUNDED As Integer
    Dim AlarmID As BindingManagerBase
    Dim AlarmRow1 As RockClockDatabase1DataSet.RCAlarmsRow
    Dim AlarmRow2 As RockClockDatabase1DataSet.RCAlarmsRow
    Dim AlarmRow3 As RockClockDatabase1DataSet.RCAlarmsRow
    Dim AlarmRow4 As RockClockDatabase1DataSet.RCAlarmsRow

    Dim SnoozeMin As Integer
    Dim Alarm1Name As String
    ''' <summary>
    ''' Alarm fields hold copies of the alarm rows; every check compares Acti with 1, so any other
    ''' stored value counts as inactive.
    ''' </summary>
    Dim Alarm1Hour As Integer = 0
    Dim Alarm1Minu As Integer = 0
    Dim Alarm1Acti As Integer = 0
    Dim Alarm2Name As String
    Dim Alarm2Hour As Integer = 0
    Dim Alarm2Minu As Integer = 0
    Dim Alarm2Acti As Integer = 0
    Dim Alarm3Name As String
    Dim Alarm3Hour As Integer = 0
    Dim Alarm3Minu As Integer = 0
    Dim Alarm3Acti As Integer = 0
    Dim Alarm4Name As String
    Dim Alarm4Hour As Integer = 0
    Dim Alarm4Minu As Integer = 0
    Dim Alarm4Acti As Integer = 0

    Dim TempAlarmString As String
    ''' <summary>
    ''' Scratch values for CheckForActiveAlarms; each ConUser time holds either an HH:mm:01 alarm
    ''' string or a placeholder one year ahead for an inactive alarm.
    ''' </summary>
    Dim ConSystTime1, SActualTime1, ConUserTime1, ConUserTime2, ConUserTime3, ConUserTime4 As Date
    Dim SetAlarmTime1, SetAlarmTime2, SetAlarmTime3, SetAlarmTime4 As Date
    ''' <summary>
    ''' Next alarm chosen by CheckForActiveAlarms, pushed later by snooze; RunOthers matches its
    ''' hour and minute, and exit offsets it for the relaunch time.
    ''' </summary>
    Dim EarliestAlarm As Date
    Dim SetEarliestName As String
    Dim NextAlarm, SecondNextAlarm, ThirdNextAlarm, LatestAlarm As Date
    Dim SetLatestName As String
    ''' <summary>
    ''' Any value of 1 makes the next RunOthers tick reload data, recompute EarliestAlarm and re-arm
    ''' the wake timer before clearing it to 0.
    ''' </summary>
    Dim SETTINGSCHANGED As Integer = 0
    Dim SetBGColour As Color
    Dim SetFGColour As Color
    Dim SetHIColour As Color
    ''' <summary>
    ''' Toggles on every RunClock tick so the seconds separator alternates between a space and a
    ''' colon.
    ''' </summary>
    Dim SECONDBLINK As Integer
    ''' <summary>
    ''' Wake timer re-armed by Settimer; its Tick forces power on and clears SOUNDED.
    ''' </summary>
    Private WithEvents LITimer As OpenNETCF.WindowsCE.LargeIntervalTimer = New OpenNETCF.WindowsCE.LargeIntervalTimer
    ''' <summary>
    ''' Flag values passed as the state and option arguments of SetSystemPowerState by ForcePower
    ''' and SoftReset.
    ''' </summary>
    Private Const POWER_STATE_ON = 65536
    Private Const POWER_STATE_OFF = 131072
    Private Const POWER_STATE_SUSPEND = 2097152
    Private Const POWER_FORCE = 4096
    Private Const POWER_STATE_RESET = 8388608
    Dim CustomResult As Integer
    ''' <summary>
    ''' DIASELECTION is "NULL" while the dialogue is open and becomes "Ok" or "Cancel" when a button
    ''' is pressed; DIATicker closes the panel on either.
    ''' </summary>
    Dim DIASELECTION As String
    ''' <summary>
    ''' Purpose of the open dialogue ("Alarm" or "AboutDialogue"); it keeps its last value when a
    ''' call passes the "NULL" preset.
    ''' </summary>
    Dim DIAPURPOSE As String
    ''' <summary>
    ''' Border colour phase for DIABorders: 0 paints ALERTCOLOR1 next, 1 paints ALERTCOLOR2 next.
    ''' </summary>
    Dim ALERTSTATE As Integer
    Dim ALERTCOLOR1 As Color
    Dim ALERTCOLOR2 As Color
    Dim DIAFLASHVALUE As Boolean
    Dim noise As String
    Dim noisefile As String
    Dim TEMPSOUNDVAL As String
    Dim Player As System.Media.SoundPlayer
    ''' <summary>
    ''' "PLAYING" once CustomDialogue starts a looping sound, which tells the button handlers to
    ''' stop Player; TEMPSOUNDVAL keeps that sound's path.
    ''' </summary>
    Dim PlayerStatus As String
    ''' <summary>
    ''' Imported from the device core library; the helpers below pass a null state name and choose
    ''' the state through the flag constants.
    ''' </summary>
    Public Declare Function SetSystemPowerState Lib "Coredll" (<MarshalAs(UnmanagedType.LPWStr)> ByVal psState As String, ByVal StateFlags As Int32, ByVal Options As Int32) As Int32
    ''' <summary>
    ''' Called with 0 at load to hide the input panel.
    ''' </summary>
    Public Declare Function SipShowIM Lib "coredll.dll" (ByVal dwFlag As Integer) As Boolean

    ''' <summary>
    ''' Forces the ON power state; called on load, on each wake-timer tick and on every tick of an
    ''' alarm dialogue so the screen stays lit.
    ''' </summary>
    Public Sub ForcePower()
        SetSystemPowerState(vbNullString, POWER_STATE_ON, POWER_FORCE)
    End Sub
    Public Sub SoftReset()
        SetSystemPowerState(vbNullString, POWER_STATE_RESET, POWER_FORCE)
    End Sub
    ''' <summary>
    ''' One-shot wake handler: powers the device on shortly before the alarm, then disables the
    ''' timer and clears SOUNDED so RunOthers can raise the dialogue.
    ''' </summary>
    Private Sub LargeTimerInterval_Tick() Handles LITimer.Tick
        ForcePower()
        LITimer.Enabled = False
        SOUNDED = 0
    End Sub
    ''' <summary>
    ''' Handler attached to the extra timer that Settimer creates on each call; it does the same
    ''' wake work but leaves its timer alone.
    ''' </summary>
    Private Sub LITimer2_Tick()
        ForcePower()
        SOUNDED = 0

    End Sub
    ''' <summary>
    ''' Arms both wake timers to fire ten seconds before triggertime, and does nothing when that
    ''' time is already past. Example: triggertime 07:30:01 at 07:00:00 gives 30.02 minutes, stored
    ''' as 30, so the interval is 29 min 50 s and the first event is 07:29:51.
    ''' </summary>
    Public Sub Settimer(ByRef triggertime As Date)
        If triggertime > Now Then
            Dim delay As Integer
            delay = 0
            Dim displacement As TimeSpan = triggertime - Now
            ' Assigning the Double to an Integer rounds to the nearest whole minute, so a gap
            ' under half a minute gives 0.
            delay = displacement.TotalMinutes()
            LITimer.FirstEventTime = triggertime.AddSeconds(-10)
            ' With delay 0 the expression delay - 1 would be negative, so a plain 50-second
            ' interval is used instead.
            If Not delay = 0 Then
                LITimer.Interval = New TimeSpan(0, (delay - 1), 50)
            Else
                LITimer.Interval = New TimeSpan(0, 0, 50)
            End If
            LITimer.OneShot = True
            LITimer.Enabled = True
            ' A new timer on the same schedule is built on every call, so each Settimer call adds
            ' another wake event alongside LITimer.
            Dim LITimer2 As OpenNETCF.WindowsCE.LargeIntervalTimer
            LITimer2 = New OpenNETCF.WindowsCE.LargeIntervalTimer
            AddHandler LITimer2.Tick, AddressOf LITimer2_Tick
            LITimer2.FirstEventTime = triggertime.AddSeconds(-10)

            If Not delay = 0 Then
                LITimer2.Interval = New TimeSpan(0, (delay - 1), 50)
            Else
                LITimer2.Interval = New TimeSpan(0, 0, 50)
            End If
            LITimer2.OneShot = True
            LITimer2.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' CheckFonts runs first; when it installs the fonts or finds one missing, the application ends
    ''' once Load has returned.
    ''' SETTINGSCHANGED is set to 1 so the first RunOthers call reloads settings, computes
    ''' EarliestAlarm and arms the wake timer. SipShowIM(0) hides the input panel.
    ''' </summary>
    Public Sub NewClock_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ForcePower()
        CheckFonts()

        RefreshDatabase()
        SETTINGSCHANGED = 1
        SECONDBLINK = 0
        NewClockTimer1.Enabled = True
        Call SipShowIM(0)
        RunClock()
        RunOthers()
    End Sub

    Public Sub NewClock_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        NewClockTimer1.Enabled = True
        SETTINGSCHANGED = 1
    End Sub
    Public Sub RunClock() Handles NewClockTimer1.Tick

        PHRLabel.Text = Format(Now.Hour, "00")
        PHCOLONLabel.Text = ":"
        PHMinLabel.Text = Format(Now.Minute, "00")
        LPHRLabel.Text = Format(Now.Hour, "00")
        LPHCOLONLabel.Text = ":"
        LPHMinLabel.Text = Format(Now.Minute, "00")
        If SECONDBLINK = 0 Then
            PSecLabel.Text = " " & Format(Now.Second, "00")
            LPSecLabel.Text = " " & Format(Now.Second, "00")
            SECONDBLINK = 1
        Else
            PSecLabel.Text = ":" & Format(Now.Second, "00")
            LPSecLabel.Text = ":" & Format(Now.Second, "00")
            SECONDBLINK = 0
        End If
        ShowActivePanel()
        ShowNextAlarmPanel()
    End Sub
    Public Sub RunOthers() Handles NewClockTimer1.Tick
        ' Reload and recompute only when flagged, so the database is not re-read on every tick.
        If SETTINGSCHANGED = 1 Then
            RenewObjects()
            ShowDateLine()
            ShowDayPanel()
            NextAlarm = CheckForActiveAlarms()
            ' The wake timer is armed only when at least one alarm is active and the chosen time
            ' lies in the future.
            If NextAlarm > Now Then
                If Alarm1Acti = 1 Or Alarm2Acti = 1 Or Alarm3Acti = 1 Or Alarm4Acti = 1 Then
                    Call Settimer(NextAlarm)
                End If
            End If
            SETTINGSCHANGED = 0
        End If
        Dim ALARMTIME As Date = Now
        ' Matches only the hour and minute of EarliestAlarm and the first ten seconds of that
        ' minute, so an earliest alarm set for tomorrow still fires at today's matching minute.
        If ALARMTIME.Hour = EarliestAlarm.Hour And Now.Minute = EarliestAlarm.Minute And Now.Second < 10 Then
            If Alarm1Acti = 1 Or Alarm2Acti = 1 Or Alarm3Acti = 1 Or Alarm4Acti = 1 Then
                If SOUNDED = 0 Then
                    SOUNDED = 1
                    ' Local string that hides the field of the same name; it is built from the
                    ' snoozed or computed EarliestAlarm as HH:mm.
                    Dim TempAlarmString As String = Format(EarliestAlarm.Hour, "00") & Format(EarliestAlarm.Minute, ":00")
                    ' Alarm dialogue: red and yellow flashing borders, large time text, a snooze
                    ' note on the left button, both buttons, and the chosen sound looped when its
                    ' file exists, otherwise the default file. The "Alarm" preset makes Cancel act
                    ' as snooze.
                    CustomDialogue(Color.Red, Color.Yellow, True, SetEarliestName, TempAlarmString, "LARGE", "<- " & SnoozeMin & " Minute Snooze", True, True, True, If(File.Exists(ChosenNoise), ChosenNoise, "default"), True, "Alarm")
                End If
            End If
        End If
        ' Once second 11 passes, the guard resets so a later matching minute (such as a snooze)
        ' can sound again.
        If Now.Second > 10 And SOUNDED = 1 Then SOUNDED = 0
    End Sub

    ''' <summary>
    ''' Re-reads the database, then reapplies the colour scheme to the form and all clock labels, in
    ''' both orientations.
    ''' </summary>
    Private Sub RenewObjects()
        RefreshDatabase()
        UpdateBellGFX()
        ShowActivePanel()
        SetBGColour = Color.Black
        ' A stored colour of 1, 2 or 3 picks orange, lime or cyan; any other value leaves
        ' SetFGColour as it was.
        If StoredFGColor = 1 Then SetFGColour = Color.Orange
        If StoredFGColor = 2 Then SetFGColour = Color.Lime
        If StoredFGColor = 3 Then SetFGColour = Color.Cyan
        SetHIColour = Color.Gold
        Me.BackColor = SetBGColour
        Me.ForeColor = SetFGColour
        PHRLabel.BackColor = SetBGColour
        PHRLabel.ForeColor = SetFGColour
        PHCOLONLabel.BackColor = SetBGColour
        PHCOLONLabel.ForeColor = SetFGColour
        PHMinLabel.BackColor = SetBGColour
        PHMinLabel.ForeColor = SetFGColour
        PSecLabel.BackColor = SetBGColour
        PSecLabel.ForeColor = SetFGColour
        LPHRLabel.BackColor = SetBGColour
        LPHRLabel.ForeColor = SetFGColour
        LPHCOLONLabel.BackColor = SetBGColour
        LPHCOLONLabel.ForeColor = SetFGColour
        LPHMinLabel.BackColor = SetBGColour
        LPHMinLabel.ForeColor = SetFGColour
        LPSecLabel.BackColor = SetBGColour
        LPSecLabel.ForeColor = SetFGColour

        ShowNextLabel.ForeColor = SetFGColour
        ShowNextLabel.BackColor = SetBGColour
        ActiveInfoLabel.BackColor = SetBGColour
        ActiveInfoLabel.ForeColor = SetFGColour

        Me.Refresh()

    End Sub

    ''' <summary>
    ''' Shows today's long date docked at the bottom only when the date setting is 1; it is
    ''' refreshed only when RunOthers reloads settings.
    ''' </summary>
    Private Sub ShowDateLine()
        If ShowDateBox = 1 Then
            DatePanel1.Visible = True
            DatePanel1.Dock = Windows.Forms.DockStyle.Bottom
            DatePanel1.BackColor = SetBGColour
            DateLabel1.BackColor = SetBGColour
            DateLabel1.ForeColor = SetFGColour
            DateLabel1.Text = Now.ToLongDateString()
        Else : DatePanel1.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Runs on every timer tick as well as from RunOthers. It paints both weekday strips and
    ''' highlights today's label in gold.
    ''' </summary>
    Private Sub ShowDayPanel() Handles NewClockTimer1.Tick
        If ShowDayOfWeek = 1 Then
            DayPanel1.BackColor = SetBGColour
            DayLabel1.BackColor = SetBGColour
            DayLabel2.BackColor = SetBGColour
            DayLabel3.BackColor = SetBGColour
            DayLabel4.BackColor = SetBGColour
            DayLabel5.BackColor = SetBGColour
            DayLabel6.BackColor = SetBGColour
            DayLabel7.BackColor = SetBGColour

            DayPanel2.BackColor = SetBGColour
            DayLabel8.BackColor = SetBGColour
            DayLabel9.BackColor = SetBGColour
            DayLabel10.BackColor = SetBGColour
            DayLabel11.BackColor = SetBGColour
            DayLabel12.BackColor = SetBGColour
            DayLabel13.BackColor = SetBGColour
            DayLabel14.BackColor = SetBGColour
            ' Labels 1 to 7 (portrait strip) and 8 to 14 (landscape strip) map Monday to Sunday in
            ' order.
            If Now.DayOfWeek = DayOfWeek.Monday Then
                DayLabel1.ForeColor = SetHIColour
                DayLabel8.ForeColor = SetHIColour
            Else
                DayLabel1.ForeColor = SetFGColour
                DayLabel8.ForeColor = SetFGColour
            End If
            If Now.DayOfWeek = DayOfWeek.Tuesday Then
                DayLabel2.ForeColor = SetHIColour
                DayLabel9.ForeColor = SetHIColour
            Else
                DayLabel2.ForeColor = SetFGColour
                DayLabel9.ForeColor = SetFGColour
            End If
            If Now.DayOfWeek = DayOfWeek.Wednesday Then
                DayLabel3.ForeColor = SetHIColour

                DayLabel10.ForeColor = SetHIColour
            Else
                DayLabel3.ForeColor = SetFGColour
                DayLabel10.ForeColor = SetFGColour
            End If
            If Now.DayOfWeek = DayOfWeek.Thursday Then
                DayLabel4.ForeColor = SetHIColour
                DayLabel11.ForeColor = SetHIColour
            Else
                DayLabel4.ForeColor = SetFGColour
                DayLabel11.ForeColor = SetFGColour
            End If
            If Now.DayOfWeek = DayOfWeek.Friday Then
                DayLabel5.ForeColor = SetHIColour
                DayLabel12.ForeColor = SetHIColour
            Else
                DayLabel5.ForeColor = SetFGColour
                DayLabel12.ForeColor = SetFGColour
            End If
            If Now.DayOfWeek = DayOfWeek.Saturday Then
                DayLabel6.ForeColor = SetHIColour
                DayLabel13.ForeColor = SetHIColour
            Else
                DayLabel6.ForeColor = SetFGColour
                DayLabel13.ForeColor = SetFGColour
            End If
            If Now.DayOfWeek = DayOfWeek.Sunday Then
                DayLabel7.ForeColor = SetHIColour
                DayLabel14.ForeColor = SetHIColour
            Else
                DayLabel7.ForeColor = SetFGColour
                DayLabel14.ForeColor = SetFGColour
            End If
            ' Wider than tall shows the landscape strip and taller than wide shows the portrait
            ' strip; a square screen leaves visibility unchanged.
            If Screen.PrimaryScreen.Bounds.Width > Screen.PrimaryScreen.Bounds.Height Then
                DayPanel1.Visible = False
                DayPanel2.Visible = True
            End If
            If Screen.PrimaryScreen.Bounds.Width < Screen.PrimaryScreen.Bounds.Height Then
                DayPanel2.Visible = False
                DayPanel1.Visible = True
                ' Centres the portrait strip horizontally; for example a 240-pixel screen and a
                ' 200-pixel panel give X = 20.
                DayPanel1.Location = New Point((Screen.PrimaryScreen.Bounds.Width / 2 - DayPanel1.Width / 2), DayPanel1.Location.Y)
            End If
        Else
            DayPanel1.Visible = False
            DayPanel2.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' In portrait with the setting on, lists each active alarm; in landscape, or with the setting
    ''' off, the label is hidden.
    ''' </summary>
    Private Sub ShowActivePanel()
        Dim ScreenSize As Rectangle = Screen.PrimaryScreen.Bounds

        If ScreenSize.Height > Screen.PrimaryScreen.Bounds.Width Then
            If ShowActiveAlarms = 1 Then
                ActiveInfoLabel.Show()
                ActiveInfoLabel.BackColor = SetBGColour
                ActiveInfoLabel.ForeColor = SetFGColour
                ' The text is rebuilt from empty on each call, so turning an alarm off removes its
                ' line on the next tick.
                ActiveInfoLabel.Text = ""

                If Alarm1Acti = 1 Then
                    ' Each entry is blank line, time, two tabs, name; for example hour 7 and
                    ' minute 5 give "07:05".
                    ActiveInfoLabel.Text = ActiveInfoLabel.Text & vbNewLine & Format(Alarm1Hour, "00") & Format(Alarm1Minu, ":00") & vbTab & vbTab & Alarm1Name & vbNewLine
                End If
                If Alarm2Acti = 1 Then
                    ActiveInfoLabel.Text = ActiveInfoLabel.Text & vbNewLine & Format(Alarm2Hour, "00") & Format(Alarm2Minu, ":00") & vbTab & vbTab & Alarm2Name & vbNewLine
                End If
                If Alarm3Acti = 1 Then
                    ActiveInfoLabel.Text = ActiveInfoLabel.Text & vbNewLine & Format(Alarm3Hour, "00") & Format(Alarm3Minu, ":00") & vbTab & vbTab & Alarm3Name & vbNewLine
                End If
                If Alarm4Acti = 1 Then
                    ActiveInfoLabel.Text = ActiveInfoLabel.Text & vbNewLine & Format(Alarm4Hour, "00") & Format(Alarm4Minu, ":00") & vbTab & vbTab & Alarm4Name & vbNewLine
                End If
            Else
                ActiveInfoLabel.Hide()
            End If
        Else
            ActiveInfoLabel.Hide()
        End If
    End Sub
    ''' <summary>
    ''' In landscape only, shows EarliestAlarm as HH:mm when the setting is on and any alarm has
    ''' Acti above 0.
    ''' </summary>
    Private Sub ShowNextAlarmPanel()
        Dim ScreenSize As Rectangle = Screen.PrimaryScreen.Bounds

        If ScreenSize.Height < Screen.PrimaryScreen.Bounds.Width Then
            If ShowNextAlarm = 1 Then
                ' is at least one alarm active?
                If (Alarm1Acti + Alarm2Acti + Alarm3Acti + Alarm4Acti) > 0 Then

                    ShowNextLabel.Visible = True
                    ShowNextLabel.Text = Format(EarliestAlarm.Hour, "00") & ":" & Format(EarliestAlarm.Minute, "00")
                Else : ShowNextLabel.Visible = False
                End If
            Else : ShowNextLabel.Visible = False
            End If
        Else
            ShowNextLabel.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Chooses the bell image that matches the colour setting when any alarm is active; visibility
    ''' in that case is set later by CheckTimeRotation, while no active alarm hides and clears both
    ''' bells.
    ''' </summary>
    Private Sub UpdateBellGFX()
        If Alarm1Acti = 1 Or Alarm2Acti = 1 Or Alarm3Acti = 1 Or Alarm4Acti = 1 Then
            If StoredFGColor = 1 Then
                BellBox1.Image = My.Resources.headloaforange
                LBellBox1.Image = My.Resources.headloaforange
            End If
            If StoredFGColor = 2 Then
                BellBox1.Image = My.Resources.greensetalm
                LBellBox1.Image = My.Resources.greensetalm
            End If
            If StoredFGColor = 3 Then
                BellBox1.Image = My.Resources.headloafcyan
                LBellBox1.Image = My.Resources.headloafcyan
            End If
        Else
            BellBox1.Visible = False
            BellBox1.Image = Nothing
            LBellBox1.Visible = False
            LBellBox1.Image = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Portrait shows the P-prefixed time labels and bell; landscape, and a square screen, show the
    ''' LP-prefixed ones.
    ''' </summary>
    Private Sub CheckTimeRotation() Handles NewClockTimer1.Tick
        Dim ScreenSize As Rectangle = Screen.PrimaryScreen.Bounds

        If ScreenSize.Width < Screen.PrimaryScreen.Bounds.Height Then
            LPHCOLONLabel.Visible = False
            LPHRLabel.Visible = False
            LPHMinLabel.Visible = False
            LPSecLabel.Visible = False
            PHCOLONLabel.Visible = True
            PHRLabel.Visible = True
            PHMinLabel.Visible = True
            PSecLabel.Visible = True
            If Alarm1Acti = 1 Or Alarm2Acti = 1 Or Alarm3Acti = 1 Or Alarm4Acti = 1 Then
                LBellBox1.Visible = False
                BellBox1.Visible = True
            End If
        Else
            PHCOLONLabel.Visible = False
            PHRLabel.Visible = False
            PHMinLabel.Visible = False
            PSecLabel.Visible = False
            LPHCOLONLabel.Visible = True
            LPHRLabel.Visible = True
            LPHMinLabel.Visible = True
            LPSecLabel.Visible = True
            If Alarm1Acti = 1 Or Alarm2Acti = 1 Or Alarm3Acti = 1 Or Alarm4Acti = 1 Then
                BellBox1.Visible = False
                LBellBox1.Visible = True

            End If
        End If
    End Sub
    ''' <summary>
    ''' Loads the settings row with ID 1 and alarm rows 1 to 4 into the form fields. Each row must
    ''' exist: FindBy returns Nothing for a missing key and the next member access then throws.
    ''' </summary>
    Public Sub RefreshDatabase()
        RcSettingsTableAdapter1.Fill(Me.RockClockDatabase1DataSet.RCSettings)
        SettingsRow = Me.RockClockDatabase1DataSet.RCSettings.FindBySetID(1)
        SettingsName = SettingsRow.SetName.ToString
        ShowActiveAlarms = SettingsRow.ShowActive
        ShowNextAlarm = SettingsRow.ShowNext
        ShowDayOfWeek = SettingsRow.ShowDOW
        ShowDateBox = SettingsRow.ShowDate
        StoredFGColor = SettingsRow.SetColour
        ChosenNoise = SettingsRow.SetAlmSound
        VibrateSwitch = SettingsRow.Vibrate
        SnoozeMin = SettingsRow.SnoozeTime

        RcAlarmsTableAdapter1.Fill(Me.RockClockDatabase1DataSet.RCAlarms)
        AlarmRow1 = Me.RockClockDatabase1DataSet.RCAlarms.FindByAlarmID(1)
        AlarmRow2 = Me.RockClockDatabase1DataSet.RCAlarms.FindByAlarmID(2)
        AlarmRow3 = Me.RockClockDatabase1DataSet.RCAlarms.FindByAlarmID(3)
        AlarmRow4 = Me.RockClockDatabase1DataSet.RCAlarms.FindByAlarmID(4)

        Alarm1Name = AlarmRow1.Alarm_Name
        Alarm1Hour = AlarmRow1.SetHour
        Alarm1Minu = AlarmRow1.SetMin
        Alarm1Acti = AlarmRow1.Active

        Alarm2Name = AlarmRow2.Alarm_Name
        Alarm2Hour = AlarmRow2.SetHour
        Alarm2Minu = AlarmRow2.SetMin
        Alarm2Acti = AlarmRow2.Active

        Alarm3Name = AlarmRow3.Alarm_Name
        Alarm3Hour = AlarmRow3.SetHour
        Alarm3Minu = AlarmRow3.SetMin
        Alarm3Acti = AlarmRow3.Active

        Alarm4Name = AlarmRow4.Alarm_Name
        Alarm4Hour = AlarmRow4.SetHour
        Alarm4Minu = AlarmRow4.SetMin
        Alarm4Acti = AlarmRow4.Active

    End Sub
    ''' <summary>
    ''' Reloads data and returns the soonest upcoming active alarm, also storing it in EarliestAlarm
    ''' with its name in SetEarliestName. With no active alarm the previous EarliestAlarm is
    ''' returned unchanged.
    ''' </summary>
    Public Function CheckForActiveAlarms() As Date
        RefreshDatabase()
        If Alarm1Acti = 1 Or Alarm2Acti = 1 Or Alarm3Acti = 1 Or Alarm4Acti = 1 Then
            ' The current time string is parsed as today's time; a point one year ahead acts as a
            ' later-than-any sentinel.
            ConSystTime1 = TimeString
            SActualTime1 = DateTime.Parse(ConSystTime1)
            EarliestAlarm = SActualTime1.AddYears(1)
            ConSystTime1 = TimeString
            If Alarm1Acti = 1 Then
                ' Alarm times carry second 01, which puts the ten-second wake offset at second 51
                ' of the previous minute.
                TempAlarmString = Format(Alarm1Hour, "00") & ":" & Format(Alarm1Minu, "00") & ":01"
                ConUserTime1 = TempAlarmString
            Else
                ConUserTime1 = SActualTime1.AddYears(1)
            End If
            If Alarm2Acti = 1 Then
                TempAlarmString = Format(Alarm2Hour, "00") & ":" & Format(Alarm2Minu, "00") & ":01"
                ConUserTime2 = TempAlarmString
            Else
                ConUserTime2 = SActualTime1.AddYears(1)
            End If
            If Alarm3Acti = 1 Then
                TempAlarmString = Format(Alarm3Hour, "00") & ":" & Format(Alarm3Minu, "00") & ":01"
                ConUserTime3 = TempAlarmString
            Else
                ConUserTime3 = SActualTime1.AddYears(1)
            End If
            If Alarm4Acti = 1 Then
                TempAlarmString = Format(Alarm4Hour, "00") & ":" & Format(Alarm4Minu, "00") & ":01"
                ConUserTime4 = TempAlarmString
            Else
                ConUserTime4 = SActualTime1.AddYears(1)
            End If

            ConSystTime1 = TimeString
            SActualTime1 = DateTime.Parse(ConSystTime1)
            SetAlarmTime1 = DateTime.Parse(ConUserTime1)
            SetAlarmTime2 = DateTime.Parse(ConUserTime2)
            SetAlarmTime3 = DateTime.Parse(ConUserTime3)
            SetAlarmTime4 = DateTime.Parse(ConUserTime4)
            ' Times already passed today move to tomorrow; for example at 22:00 an alarm at 07:30
            ' becomes 07:30:01 the next day.
            If SetAlarmTime1 < SActualTime1 Then
                SetAlarmTime1 = SetAlarmTime1.AddDays(1)
            End If
            If SetAlarmTime2 < SActualTime1 Then
                SetAlarmTime2 = SetAlarmTime2.AddDays(1)
            End If
            If SetAlarmTime3 < SActualTime1 Then
                SetAlarmTime3 = SetAlarmTime3.AddDays(1)
            End If
            If SetAlarmTime4 < SActualTime1 Then
                SetAlarmTime4 = SetAlarmTime4.AddDays(1)
            End If
            ' Each active time below the running minimum replaces it; the comparison is strict, so
            ' of equal times the lowest-numbered alarm keeps the name.
            EarliestAlarm = SActualTime1.AddYears(1)
            If SetAlarmTime1 < EarliestAlarm And Alarm1Acti = 1 Then
                EarliestAlarm = SetAlarmTime1
                SetEarliestName = Alarm1Name
            End If
            If SetAlarmTime2 < EarliestAlarm And Alarm2Acti = 1 Then
                EarliestAlarm = SetAlarmTime2
                SetEarliestName = Alarm2Name
            End If
            If SetAlarmTime3 < EarliestAlarm And Alarm3Acti = 1 Then
                EarliestAlarm = SetAlarmTime3
                SetEarliestName = Alarm3Name
            End If
            If SetAlarmTime4 < EarliestAlarm And Alarm4Acti = 1 Then
                EarliestAlarm = SetAlarmTime4
                SetEarliestName = Alarm4Name
            End If


        End If
        Return EarliestAlarm
    End Function
    ''' <summary>
    ''' When an alarm is active, asks the OS to relaunch the app ahead of the earliest alarm, then
    ''' disposes timers, tables, adapters and the other forms before exiting.
    ''' </summary>
    Private Sub ExitMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitMenuItem.Click
        If Alarm1Acti = 1 Or Alarm2Acti = 1 Or Alarm3Acti = 1 Or Alarm4Acti = 1 Then
            Dim RelaunchTime As Date
            ' One minute earlier plus 33 seconds: an alarm at 07:30:01 gives a relaunch at
            ' 07:29:34.
            RelaunchTime = EarliestAlarm.AddMinutes(-1)
            RelaunchTime = RelaunchTime.AddSeconds(33)
            OpenNETCF.WindowsCE.Notification.Notify.RunAppAtTime(FullAppName, RelaunchTime)
        End If
        NewClockTimer1.Enabled = False
        NewClockTimer1.Dispose()
        DIATimer1.Dispose()
        Countdown.DIATimer2.Dispose()
        Countdown.CFormTimer1.Dispose()
        Countdown.Countdowntimer1.Dispose()
        Stopwatch.Stopwatch1.Dispose()
        Stopwatch.Stopwatch2.Dispose()
        RockClockDatabase1DataSet.Dispose()
        Me.RcSettingsTableAdapter1.Dispose()
        Me.RcAlarmsTableAdapter1.Dispose()
        NewSettings.Dispose()
        Countdown.Dispose()
        Stopwatch.Dispose()
        Me.Dispose()
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Pauses the clock while settings are open; the flag makes the clock reload settings once this
    ''' form ticks again.
    ''' </summary>
    Private Sub SettingsMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsMenuItem.Click
        NewClockTimer1.Enabled = False
        SETTINGSCHANGED = 1
        NewSettings.Show()
    End Sub

    ''' <summary>
    ''' Pauses the clock timer while the stopwatch form is shown; Activated turns it back on.
    ''' </summary>
    Private Sub StopwatchMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopwatchMenuItem.Click
        NewClockTimer1.Enabled = False
        Stopwatch.Show()
    End Sub

    ''' <summary>
    ''' Same pause for the countdown form.
    ''' </summary>
    Private Sub CTimerMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CTimerMenuItem.Click
        NewClockTimer1.Enabled = False
        Countdown.Show()
    End Sub


    ''' <summary>
    ''' Shows the about box in the shared dialogue: silver and red without flashing, small text,
    ''' both buttons and no sound; its preset gives the left button a different image.
    ''' </summary>
    Private Sub AboutMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutMenuItem.Click
        Call CustomDialogue(Color.Silver, Color.Red, False, "RockClock ", "Belvitro RockClock" & vbNewLine & PROGVERSION & vbNewLine & vbNewLine & "www.clockapps.example", "SMALL", vbNewLine & "(c)2010", True, True, False, "default", False, "AboutDialogue")
    End Sub
    ''' <summary>
    ''' Sets up and shows the shared dialogue panel, optionally starting a looping sound and border
    ''' flashing, then starts DIATimer1. The choice arrives later through the button handlers and
    ''' DIATicker, not through a return value.
    ''' </summary>
    Public Sub CustomDialogue(ByVal SETCOLOR1 As Color, ByVal SETCOLOR2 As Color, ByVal DIAFLASH As Boolean, ByVal DIATITLE As String, ByVal DIATEXT As String, ByVal TEXTSIZE As String, ByVal SMALLNOTE As String, ByVal OKBUTTON As Boolean, ByVal CANCELBUTTON As Boolean, ByVal SOUNDENABLED As Boolean, Optional ByVal SOUNDFILE As String = "default", Optional ByVal SOUNDLOOP As Boolean = False, Optional ByVal PRESET As String = "NULL")
        ALERTCOLOR1 = SETCOLOR1
        ALERTCOLOR2 = SETCOLOR2
        DIASELECTION = ""
        CustomResult = 0
        ALERTSTATE = 0

        TEMPSOUNDVAL = ""
        PlayerStatus = "Idle"
        DIASELECTION = "NULL"
        ' Centres the panel on the current screen size; DIATicker recentres it on each tick in
        ' case the screen rotates.
        DIPANEL.Location = New Point((Screen.PrimaryScreen.Bounds.Width / 2 - DIPANEL.Width / 2), (Screen.PrimaryScreen.Bounds.Height / 2 - DIPANEL.Height / 2))
        DIALabel.Text = DIATITLE
        ' TEXTSIZE is matched without case; a value other than LARGE, MEDIUM or SMALL keeps the
        ' label's current font.
        If TEXTSIZE.ToUpper() = "LARGE" Then
            DIATextLabel.Font = New Font("Tahoma", 32, FontStyle.Regular)
        End If
        If TEXTSIZE.ToUpper() = "MEDIUM" Then
            DIATextLabel.Font = New Font("Tahoma", 12, FontStyle.Regular)
        End If
        If TEXTSIZE.ToUpper() = "SMALL" Then
            DIATextLabel.Font = New Font("Tahoma", 7.5, FontStyle.Regular)
        End If
        DIATextLabel.Text = DIATEXT
        ' Button 2 is OK and button 1 is Cancel, which the alarm uses as snooze.
        If OKBUTTON = True Then
            DIAPanelButton2.Visible = True
            DIAPanelButton2.Image = My.Resources.Ok
        Else : DIAPanelButton2.Visible = False
        End If
        If CANCELBUTTON = True Then
            DIAPanelButton1.Visible = True
            DIAPanelButton1.Image = My.Resources.No
        Else : DIAPanelButton1.Visible = False
        End If
        DIACONTENTPanel.BackColor = ALERTCOLOR1
        DIPanelBottomBorder.BackColor = ALERTCOLOR1
        DIPanelLeftBorder.BackColor = ALERTCOLOR1
        DIPanelTopBorder.BackColor = ALERTCOLOR1
        DIPanelRightBorder.BackColor = ALERTCOLOR1
        DIPanelBottomBorder.BackColor = ALERTCOLOR1
        DIASMALLTextLabel.Text = SMALLNOTE

        DIPANEL.Visible = True
        DIPANEL.BringToFront()
        ALERTSTATE = 0

        ' A named file plays only if it exists; "default" plays Alarm.wav from the Resources
        ' folder next to the executable.
        If SOUNDENABLED = True And Not SOUNDFILE = "default" Then
            If File.Exists(SOUNDFILE) Then
                PlayerStatus = "PLAYING"
                TEMPSOUNDVAL = SOUNDFILE
                Player = New System.Media.SoundPlayer(SOUNDFILE)
                Player.PlayLooping()
            End If
        ElseIf SOUNDENABLED = True And SOUNDFILE = "default" Then
            PlayerStatus = "PLAYING"
            noise = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
            noisefile = noise & "\Resources\Alarm.wav"
            SOUNDFILE = noisefile
            TEMPSOUNDVAL = SOUNDFILE
            Player = New System.Media.SoundPlayer(SOUNDFILE)
            Player.PlayLooping()
        End If

        ' "NULL" leaves DIAPURPOSE at whatever the previous dialogue set.
        If Not PRESET = "NULL" Then
            DIAPURPOSE = PRESET
        End If
        If Not DIAPURPOSE = "NULL" Then
            ' Stopping the clock timer during an alarm stops RunOthers from raising another
            ' dialogue while this one is open.
            If DIAPURPOSE = "Alarm" Then
                NewClockTimer1.Enabled = False
                DIAPanelButton1.Image = My.Resources.No
                Me.Refresh()
            End If
            If DIAPURPOSE = "AboutDialogue" Then
                DIAPanelButton1.Image = My.Resources.RCIMG
                Me.Refresh()
            End If
        End If

        ' Starts the ticker that keeps power on, flashes the borders and closes the panel after a
        ' selection.
        DIATimer1.Enabled = True
        ' Calling DIABorders here paints colour 1 at once and sets the phase so the first tick
        ' shows colour 2.
        If DIAFLASH = True Then
            DIAFLASHVALUE = True
            Call DIABorders()
        Else : DIAFLASHVALUE = False
        End If

    End Sub

    ''' <summary>
    ''' On each tick, keeps the dialogue usable: menu disabled, panel centred and focused, borders
    ''' toggled when flashing, and the panel closed once a button has set DIASELECTION.
    ''' </summary>
    Public Function DIATicker() Handles DIATimer1.Tick
        MenuItem1.Enabled = False
        If DIAPURPOSE = "Alarm" Then
            Call ForcePower()

            ' With vibrate set to 1, LED 1 is switched on for one second on each tick; the sleep
            ' holds the UI thread for that second.
            If VibrateSwitch = 1 Then
                Dim NotifyLed As New OpenNETCF.WindowsCE.Notification.Led
                NotifyLed.SetLedStatus(1, OpenNETCF.WindowsCE.Notification.Led.LedState.On)
                System.Threading.Thread.Sleep(1000)
                NotifyLed.SetLedStatus(1, OpenNETCF.WindowsCE.Notification.Led.LedState.Off)
            End If
        End If

        MenuItem1.Enabled = False
        DIPANEL.Location = New Point((Screen.PrimaryScreen.Bounds.Width / 2 - DIPANEL.Width / 2), (Screen.PrimaryScreen.Bounds.Height / 2 - DIPANEL.Height / 2))
        DIPANEL.Focus()
        If DIAFLASHVALUE = True Then Call DIABorders()

        If DIASELECTION = "Ok" Then DIACLOSE()
        If DIASELECTION = "Cancel" Then DIACLOSE()

        ' The function has no declared type, so the selection string is returned as Object.
        Return DIASELECTION

    End Function

    ''' <summary>
    ''' Swaps the content panel and all four borders between the two alert colours on each call.
    ''' </summary>
    Public Sub DIABorders()
        If ALERTSTATE = 0 Then
            DIACONTENTPanel.BackColor = ALERTCOLOR1
            DIPanelBottomBorder.BackColor = ALERTCOLOR1
            DIPanelLeftBorder.BackColor = ALERTCOLOR1
            DIPanelTopBorder.BackColor = ALERTCOLOR1
            DIPanelRightBorder.BackColor = ALERTCOLOR1
            DIPanelBottomBorder.BackColor = ALERTCOLOR1
            ALERTSTATE = 1
        ElseIf ALERTSTATE = 1 Then
            DIACONTENTPanel.BackColor = ALERTCOLOR2
            DIPanelBottomBorder.BackColor = ALERTCOLOR2
            DIPanelLeftBorder.BackColor = ALERTCOLOR2
            DIPanelTopBorder.BackColor = ALERTCOLOR2
            DIPanelRightBorder.BackColor = ALERTCOLOR2
            DIPanelBottomBorder.BackColor = ALERTCOLOR2
            ALERTSTATE = 0
        End If
    End Sub

    ''' <summary>
    ''' Cancel button: stops any playing sound and, for an alarm, snoozes by adding SnoozeMin to
    ''' EarliestAlarm and re-arming the wake timer.
    ''' </summary>
    Public Sub DIARESULT1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DIAPanelButton1.Click
        DIASELECTION = "Cancel"
        CustomResult = 1
        If PlayerStatus = "PLAYING" Then
            Player.Stop()
            Player = New System.Media.SoundPlayer(TEMPSOUNDVAL)
            Player.Stop()
        End If

        If DIAPURPOSE = "Alarm" Then
            ' SETTINGSCHANGED is not set here, so RunOthers keeps the snoozed time instead of
            ' recomputing it; for example 07:30:01 with a 10-minute snooze sounds again at 07:40.
            EarliestAlarm = EarliestAlarm.AddMinutes(SnoozeMin)
            Call Settimer(EarliestAlarm)
        End If
        If DIAPURPOSE = "AboutDialogue" Then

        End If
    End Sub

    ''' <summary>
    ''' OK button: stops any playing sound and records the choice; DIATicker closes the panel on its
    ''' next tick.
    ''' </summary>
    Public Sub DIARESULT2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DIAPanelButton2.Click
        DIASELECTION = "Ok"
        CustomResult = 2
        If PlayerStatus = "PLAYING" Then
            Player.Stop()
            Player = New System.Media.SoundPlayer(TEMPSOUNDVAL)
            Player.Stop()
        End If

        If DIAPURPOSE = "Alarm" Then
        End If
        If DIAPURPOSE = "AboutDialogue" Then
        End If
        ' Forces a recompute on the next tick so EarliestAlarm moves past the dismissed alarm and
        ' the wake timer is re-armed.
        SETTINGSCHANGED = 1
    End Sub
    ''' <summary>
    ''' Stops the dialogue ticker, re-enables the clock timer and the menu, and hides the panel.
    ''' </summary>
    Public Sub DIACLOSE()
        DIATimer1.Enabled = False
        NewClockTimer1.Enabled = True
        MenuItem1.Enabled = True
        NewClockTimer1.Enabled = True
        DIPANEL.Visible = False
    End Sub

    ''' <summary>
    ''' Copies both bundled font files into the system fonts folder, overwriting any there, when
    ''' either is missing, and asks for a restart.
    ''' </summary>
    Private Sub CheckFonts()
        Dim NewClockFont As String
        NewClockFont = "\Windows\fonts\Aftershock.ttf"

        Dim AppFolder As String
        AppFolder = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)

        Dim NewClockRes As String
        NewClockRes = AppFolder & "\Resources\Aftershock.ttf"

        Dim NewClockFont2 As String
        NewClockFont2 = "\Windows\fonts\AftershockCond.ttf"

        Dim AppFolder2 As String
        AppFolder2 = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)

        Dim NewClockRes2 As String
        NewClockRes2 = AppFolder2 & "\Resources\AftershockCond.ttf"
        ' Both installed files must be present to skip this step, and both bundled copies must
        ' exist before anything is copied.
        If Not File.Exists(NewClockFont) Or Not File.Exists(NewClockFont2) Then
            If File.Exists(NewClockRes) And File.Exists(NewClockRes2) Then
                File.Copy(NewClockRes, NewClockFont, True)
                File.Copy(NewClockRes2, NewClockFont2, True)
                MsgBox("Required fonts have been installed please restart the application")
                RockClockDatabase1DataSet.Dispose()
                BeginInvoke(New MethodInvoker(AddressOf Application.Exit))
            Else
                MsgBox("A required file is missing!")
                RockClockDatabase1DataSet.Dispose()
                BeginInvoke(New MethodInvoker(AddressOf Application.Exit))
            End If
        End If
    End Sub


End Class
