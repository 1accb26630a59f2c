' Runs a two-page settings screen for a clock whose four alarms and single settings record live in
' tables owned by the NewClock form. RefreshDataBase fills those tables and copies their fields
' into private variables, and SetUpControls draws either the alarms page or the display page from
' those copies. SETTINGSPAGE, set by the strip buttons, decides what every row click and switch
' tap means. Switch taps flip a cached value and its data row together and write the table back at
' once. Tapping an alarm or snooze row opens a centred dialog with hour and minute lists; its OK
' handler saves the picks, re-enables the page and redraws the alarms page.
Imports System.IO
Imports Microsoft.VisualBasic
Imports mirabyte.Mobile.TouchControls
Imports System.Runtime.InteropServices
Imports System.Windows.Forms
Partial Public Class NewSettings
    ''' <summary>
    ''' Windows CE input panel call from coredll.dll; this form passes 1 to show the on-screen
    ''' keyboard and 0 to hide it.
    ''' </summary>
    Public Declare Function SipShowIM Lib "coredll.dll" (ByVal dwFlag As Int32) As Boolean

#Region "Setup and Load Codes"
    ''' <summary>
    ''' 1 is the alarms page and 2 the display page; every click handler below branches on it, and
    ''' Activated redraws it when the form comes back to the front.
    ''' </summary>
    Private SETTINGSPAGE As Integer = 1 'REMEMBERS WHICH SETTING PAGE HAS BEEN SHOWN
    Dim SetID As BindingManagerBase
    ''' <summary>
    ''' The one settings record, found by key 1. Its fields are copied into the variables below, and
    ''' every edit is made to both the copy and the row so they agree.
    ''' </summary>
    Dim SettingsRow As RockClockDatabase1DataSet.RCSettingsRow
    Dim SettingsName As String
    ''' <summary>
    ''' For this and the other on/off copies, 1 means on and any other value is drawn and treated as
    ''' off.
    ''' </summary>
    Dim ShowActiveAlarms As Integer
    Dim ShowNextAlarm As Integer
    Dim ShowDayOfWeek As Integer
    Dim ShowDateBox As Integer
    ''' <summary>
    ''' Clock colour code: 1 orange, 2 green, 3 cyan; any other value leaves the colour row's
    ''' labels, swatch and SETFGCOLOUR as they were.
    ''' </summary>
    Dim StoredFGColor As Integer
    Dim VibrateSwitch As Integer
    Dim AlarmID As BindingManagerBase
    ''' <summary>
    ''' Rows for alarm keys 1 to 4, fetched again on each RefreshDataBase so edits land on the rows
    ''' currently in the table.
    ''' </summary>
    Dim AlarmRow1 As RockClockDatabase1DataSet.RCAlarmsRow
    Dim AlarmRow2 As RockClockDatabase1DataSet.RCAlarmsRow
    Dim AlarmRow3 As RockClockDatabase1DataSet.RCAlarmsRow
    Dim AlarmRow4 As RockClockDatabase1DataSet.RCAlarmsRow
    ''' <summary>
    ''' Snooze length in minutes; it also serves as the index into TouchListBox3, whose item N reads
    ''' N, so it has to stay within 0 to 59.
    ''' </summary>
    Dim SnoozeMin As Integer
    Dim Alarm1Name As String
    Dim Alarm1Hour As Integer
    Dim Alarm1Minu As Integer
    Dim Alarm1Acti As Integer
    Dim Alarm2Name As String
    Dim Alarm2Hour As Integer
    Dim Alarm2Minu As Integer
    Dim Alarm2Acti As Integer
    Dim Alarm3Name As String
    Dim Alarm3Hour As Integer
    Dim Alarm3Minu As Integer
    Dim Alarm3Acti As Integer
    Dim Alarm4Name As String
    Dim Alarm4Hour As Integer
    Dim Alarm4Minu As Integer
    Dim Alarm4Acti As Integer
    Dim S1HourString As String
    Dim S1MinuString As String
    Dim S2HourString As String
    Dim S2MinuString As String
    Dim S3HourString As String
    Dim S3MinuString As String
    Dim S4HourString As String
    Dim S4MinuString As String
    ''' <summary>
    ''' Either a full path to a .wav file or the text "default"; only the file-name part is shown on
    ''' the alarms page.
    ''' </summary>
    Dim chosennoise As String 'KEEP TRACK OF WHICH ALARM SOUND HAS BEEN CHOSEN
    Dim justname As String
    Dim SETFGCOLOUR As Color 'DEFINES THE STORED FG COLOUR OF THE CLOCK AND USES IT TO RE-DEFINE IT, IT IS ALSO USE TO PASS THE COLOUR TO THE LISTBOX
    ''' <summary>
    ''' SIPBOX_Click flips this value, and the tick handler keeps the scroll buttons hidden while it
    ''' is 1.
    ''' </summary>
    Dim SHOWSIP As Integer = 0 'REMEMBERS WHETHER THE INPUT PANEL HAS BEEN SHOWN 1=YES

    ''' <summary>
    ''' Load runs once per form instance, so the hour and minute lists are built only here;
    ''' Activated does the reload and redraw on every return.
    ''' </summary>
    Public Sub NewSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Panel1.Focus()

        '***** CODE TO LOAD THE BUTTON STRIP *******
        Button1.Image = My.Resources.NSAlarmsD
        Button2.Image = My.Resources.NSDisplay
        Button3.Image = My.Resources.NSSilence
        Button4.Image = My.Resources.NSok
        '********* CODE TO LOAD LISTBOX DATA ******
        For K = 0 To 23 Step 1
            Dim ContactItm As New TouchListBox.TouchListItem()
            If K < 10 Then
                ContactItm.Text = "0" & K.ToString
            Else : ContactItm.Text = "" & K.ToString
            End If
            TouchListBox1.Items.Add(ContactItm)
        Next
        ' Minutes 00 to 59 go to TouchListBox2 for alarms and TouchListBox3 for snooze, again with
        ' index equal to the value shown.
        For V = 0 To 59 Step 1
            Dim ContactItm1 As New TouchListBox.TouchListItem()
            If V < 10 Then
                ContactItm1.Text = "0" & V.ToString
            Else : ContactItm1.Text = "" & V.ToString
            End If
            TouchListBox2.Items.Add(ContactItm1)
            ' The same item object is added to both minute lists rather than a separate one for
            ' each.
            TouchListBox3.Items.Add(ContactItm1)

        Next
    End Sub
    Private Sub NewSettings_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        SFormTimer1.Enabled = True 'TO PREVENT FALLOUT
        ' Reloads from the database and redraws the page remembered in SETTINGSPAGE, so the screen
        ' matches the stored values each time the form returns.
        RefreshDataBase()
        SetUpControls(SETTINGSPAGE)
    End Sub
    ''' <summary>
    ''' On every tick this re-centres an open dialog and, on screens wider than 230 pixels, sizes
    ''' the up and down buttons in landscape. For a 320 pixel landscape width with four 60 pixel
    ''' buttons, each side button gets (320 - 240) / 2 = 40. At 230 or narrower, Button5 and Button6
    ''' are left as they are. Both stay hidden while the keyboard is shown.
    ''' </summary>
    Private Sub ButtonRotation() Handles SFormTimer1.Tick 'SET BUTTON SIZE BASED ON SCREEN SIZE + TIMER USED TO PREVENT FALLOUT FROM SETTINGS <<<<<<<<<<<<<<<
        Dim BUTTONSIZEBASE As Integer
        If SetAlarmPanel.Visible = True Then
            ' Halving the sizes gives Double values that are rounded to whole pixels for the
            ' Point, so on odd sizes the dialog can sit a pixel off centre.
            SetAlarmPanel.Location = New Point(Screen.PrimaryScreen.Bounds.Width / 2 - SetAlarmPanel.Width / 2, Screen.PrimaryScreen.Bounds.Height / 2 - SetAlarmPanel.Height / 2)
        End If
        ' At 230 pixels wide or less, the scroll buttons' size and visibility stay as SIPBOX_Click
        ' or the form's design last left them.
        If Screen.PrimaryScreen.Bounds.Width > 230 Then
            If Screen.PrimaryScreen.Bounds.Width > Screen.PrimaryScreen.Bounds.Height Then
                ' Half the width not taken by the four strip buttons. `/` yields a Double that is
                ' rounded on assignment, so a 321 pixel width with 240 pixels of buttons gives
                ' 40.5, which banker's rounding turns into 40.
                BUTTONSIZEBASE = (Screen.PrimaryScreen.Bounds.Width - (Button1.Width + Button2.Width + Button3.Width + Button4.Width)) / 2
                Button5.Width = BUTTONSIZEBASE
                Button6.Width = BUTTONSIZEBASE
                Button5.Visible = (SHOWSIP = 0)
                Button5.Image = My.Resources.NSUp
                Button6.Visible = (SHOWSIP = 0)
                Button6.Image = My.Resources.NSDown
            Else
                ' Portrait always hides the scroll buttons, even when the keyboard is hidden.
                Button5.Visible = False
                Button6.Visible = False
            End If
        End If
    End Sub
    Public Sub RefreshDataBase()
        ' Every variable below is overwritten from the freshly filled tables, so a value changed
        ' only in a variable and not written to its row is lost here.
        NewClock.RcSettingsTableAdapter1.Fill(NewClock.RockClockDatabase1DataSet.RCSettings)

        ' The typed FindBy lookup returns Nothing when no row has key 1, and the next line would
        ' then throw; the same holds for each of alarm keys 1 to 4 below.
        SettingsRow = NewClock.RockClockDatabase1DataSet.RCSettings.FindBySetID(1)
        SettingsName = SettingsRow.SetName.ToString
        ShowActiveAlarms = SettingsRow.ShowActive
        ShowNextAlarm = SettingsRow.ShowNext
        ShowDayOfWeek = SettingsRow.ShowDOW
        ShowDateBox = SettingsRow.ShowDate
        StoredFGColor = SettingsRow.SetColour
        chosennoise = SettingsRow.SetAlmSound
        VibrateSwitch = SettingsRow.Vibrate
        SnoozeMin = SettingsRow.SnoozeTime

        NewClock.RcAlarmsTableAdapter1.Fill(NewClock.RockClockDatabase1DataSet.RCAlarms)

        AlarmRow1 = NewClock.RockClockDatabase1DataSet.RCAlarms.FindByAlarmID(1)
        AlarmRow2 = NewClock.RockClockDatabase1DataSet.RCAlarms.FindByAlarmID(2)
        AlarmRow3 = NewClock.RockClockDatabase1DataSet.RCAlarms.FindByAlarmID(3)
        AlarmRow4 = NewClock.RockClockDatabase1DataSet.RCAlarms.FindByAlarmID(4)


        ' These copies are what SetUpControls draws and what the switch handlers test, so they
        ' have to be refreshed here after every fill.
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
    ''' Draws one page from the cached variables only and never reads the database, so callers
    ''' reload first when stored values may have changed. Page 1 lists the four alarms, the alarm
    ''' sound and the snooze time; page 2 lists five display switches and the clock colour. Pages 0,
    ''' 3 and 4 hide every row, and any other number changes nothing.
    ''' </summary>
    Public Sub SetUpControls(ByVal PageNo As Integer)

        ' Panels 7 to 10 are hidden on every page drawn here, so only rows 1 to 6 are ever shown.
        If PageNo = 0 Or PageNo = 3 Or PageNo = 4 Then
            Panel1.Visible = False : Panel2.Visible = False : Panel3.Visible = False : Panel4.Visible = False : Panel5.Visible = False
            Panel6.Visible = False : Panel7.Visible = False : Panel8.Visible = False : Panel9.Visible = False : Panel10.Visible = False
        End If

        If PageNo = 1 Then
            ' The strip image with the D suffix goes on the button of the page being shown; page 2
            ' swaps the pair.
            Button1.Image = My.Resources.NSAlarmsD
            Button2.Image = My.Resources.NSDisplay
            Button3.Image = My.Resources.NSSilence
            Button4.Image = My.Resources.NSok

            Panel1.Visible = True
            P1L1.Text = "" & Alarm1Name
            ' Hour and minute are padded to two digits, so 7 and 5 show as "07:05".
            P1L2.Text = "" & Format(Alarm1Hour, "00") & ":" & Format(Alarm1Minu, "00")
            If Alarm1Acti = 1 Then
                Panel1Image.Image = My.Resources.slider_on
            Else : Panel1Image.Image = My.Resources.slider_off
            End If

            Panel2.Visible = True
            P2L1.Text = "" & Alarm2Name
            P2L2.Text = "" & Format(Alarm2Hour, "00") & ":" & Format(Alarm2Minu, "00")
            If Alarm2Acti = 1 Then
                Panel2Image.Image = My.Resources.slider_on
            Else : Panel2Image.Image = My.Resources.slider_off
            End If

            Panel3.Visible = True
            P3L1.Text = "" & Alarm3Name
            P3L2.Text = "" & Format(Alarm3Hour, "00") & ":" & Format(Alarm3Minu, "00")
            ' Page 2 paints this switch's background with the clock colour, so page 1 restores the
            ' row's own background before setting the slider image.
            Panel3Image.BackColor = Panel3.BackColor
            If Alarm3Acti = 1 Then
                Panel3Image.Image = My.Resources.slider_on
            Else : Panel3Image.Image = My.Resources.slider_off
            End If

            Panel4.Visible = True
            P4L1.Text = "" & Alarm4Name
            P4L2.Text = "" & Format(Alarm4Hour, "00") & ":" & Format(Alarm4Minu, "00")
            If Alarm4Acti = 1 Then
                Panel4Image.Image = My.Resources.slider_on
            Else : Panel4Image.Image = My.Resources.slider_off
            End If

            Panel5.Visible = True
            P5L1.Text = "Alarm Sound"
            Panel5Image.Image = My.Resources.play
            ' Only the file name is shown, so a stored path ending in "\Ring.wav" displays as
            ' "Ring.wav".
            If chosennoise <> "default" Then
                justname = System.IO.Path.GetFileName(chosennoise)
                P5L2.Text = "" & justname
            Else : P5L2.Text = "default"
            End If

            Panel6.Visible = True
            P6L1.Text = "Snooze Time"
            P6L2.Text = "" & SnoozeMin & " minutes"
            ' The snooze row has no switch; page 2 makes this image visible again for its
            ' vibration switch.
            Panel6Image.Visible = False
            Panel7.Visible = False : Panel8.Visible = False : Panel9.Visible = False : Panel10.Visible = False
        End If
        If PageNo = 2 Then
            Button1.Image = My.Resources.NSAlarms
            Button2.Image = My.Resources.NSDisplayD
            Button3.Image = My.Resources.NSSilence
            Button4.Image = My.Resources.NSok

            Panel1.Visible = True
            P1L1.Text = "Show Current Date"
            P1L2.Text = "on the bottom bar"

            If ShowDateBox = 1 Then
                Panel1Image.Image = My.Resources.slider_on
            Else : Panel1Image.Image = My.Resources.slider_off
            End If

            Panel2.Visible = True
            P2L1.Text = "Show Day of Week"
            P2L2.Text = "with highlight"
            If ShowDayOfWeek = 1 Then
                Panel2Image.Image = My.Resources.slider_on
            Else : Panel2Image.Image = My.Resources.slider_off
            End If

            Panel3.Visible = True
            ' The colour row shows a plain colour swatch, so the slider image left over from page
            ' 1 is removed.
            Panel3Image.Image = Nothing
            ' The three tests are independent and at most one matches; a code outside 1 to 3
            ' leaves row 3 showing the labels it had before, such as alarm 3's name and time.
            If StoredFGColor = 1 Then
                P3L1.Text = "Clock Colour"
                P3L2.Text = "Orange"
                Panel3Image.BackColor = Color.Orange
                SETFGCOLOUR = Color.Orange
            End If
            If StoredFGColor = 2 Then
                Panel3Image.BackColor = Color.Lime
                P3L1.Text = "Clock Colour"
                P3L2.Text = "Green"
                SETFGCOLOUR = Color.Lime
            End If
            If StoredFGColor = 3 Then
                Panel3Image.BackColor = Color.Cyan
                P3L1.Text = "Clock Colour"
                P3L2.Text = "Cyan"
                SETFGCOLOUR = Color.Cyan
            End If

            Panel4.Visible = True
            P4L1.Text = "Show Active Alarms"
            P4L2.Text = "(portrait view only)"
            If ShowActiveAlarms = 1 Then
                Panel4Image.Image = My.Resources.slider_on

            Else : Panel4Image.Image = My.Resources.slider_off
            End If

            Panel5.Visible = True
            P5L1.Text = "Show Next Alarm"
            P5L2.Text = "(landscape view only)"
            If ShowNextAlarm = 1 Then
                Panel5Image.Image = My.Resources.slider_on

            Else : Panel5Image.Image = My.Resources.slider_off
            End If

            Panel6.Visible = True
            Panel6Image.Visible = True
            P6L1.Text = "Enable Vibration"
            P6L2.Text = "when alarm sounds"
            If VibrateSwitch = 1 Then
                Panel6Image.Image = My.Resources.slider_on
            Else : Panel6Image.Image = My.Resources.slider_off
            End If

            Panel7.Visible = False : Panel8.Visible = False : Panel9.Visible = False : Panel10.Visible = False
        End If

    End Sub

#End Region

#Region "MAIN TOGGLE BUTTON CODE"

    ''' <summary>
    ''' Switching page only redraws from the cached values; nothing is reloaded or saved.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        SETTINGSPAGE = 1 'REMEMBERS AND ALTERS SETTINGS PAGE
        SetUpControls(1) 'CALL PAGE SET UP FUNCTION
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        SETTINGSPAGE = 2 'REMEMBERS AND ALTERS SETTINGS PAGE
        SetUpControls(2) 'CALL PAGE SET UP FUNCTION
    End Sub
    ''' <summary>
    ''' Turns every alarm off in one step, writes the alarms table once, reloads and shows the
    ''' alarms page whichever page was showing. Alarms already off are left untouched.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        If Alarm1Acti = 1 Then
            Alarm1Acti = 0
            AlarmRow1.Active = 0
        End If

        If Alarm2Acti = 1 Then
            Alarm2Acti = 0
            AlarmRow2.Active = 0
        End If

        If Alarm3Acti = 1 Then
            Alarm3Acti = 0
            AlarmRow3.Active = 0
        End If

        If Alarm4Acti = 1 Then
            Alarm4Acti = 0
            AlarmRow4.Active = 0
        End If
        NewClock.RcAlarmsTableAdapter1.Update(NewClock.RockClockDatabase1DataSet.RCAlarms)

        RefreshDataBase()
        SETTINGSPAGE = 1 'REMEMBERS AND ALTERS SETTINGS PAGE
        SetUpControls(SETTINGSPAGE)
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        ' Stopped so the tick handler does not keep resizing and re-showing controls while the
        ' form is hidden; Activated starts it again.
        SFormTimer1.Enabled = False
        ' Writes any pending row changes in both tables before this form's reload.
        NewClock.RcAlarmsTableAdapter1.Update(NewClock.RockClockDatabase1DataSet.RCAlarms)

        NewClock.RcSettingsTableAdapter1.Update(NewClock.RockClockDatabase1DataSet.RCSettings)

        RefreshDataBase()

        ' NewClock's tables are filled again and its timer restarted before it is shown. This form
        ' hides rather than closes, so its fields, including SETTINGSPAGE, survive to the next
        ' Activated.
        NewClock.RcSettingsTableAdapter1.Fill(NewClock.RockClockDatabase1DataSet.RCSettings)
        NewClock.RcAlarmsTableAdapter1.Fill(NewClock.RockClockDatabase1DataSet.RCAlarms)
        NewClock.NewClockTimer1.Enabled = True
        NewClock.Refresh()
        NewClock.Show()
        Me.Hide()

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Scrolls to the first row; Button6 scrolls to the last visible one.
        ContentPanel.ScrollControlIntoView(Panel1)
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Panel6 is the last visible row on both pages, just as Button5 scrolls to the first.
        If SETTINGSPAGE = 1 Then ContentPanel.ScrollControlIntoView(Panel6)
        If SETTINGSPAGE = 2 Then ContentPanel.ScrollControlIntoView(Panel6)
    End Sub
#End Region

#Region "CONTENT CONTROLS"
#Region "SLIDER CONTROLS"
    ''' <summary>
    ''' Each switch handler flips the cached value and the matching data row together and writes the
    ''' whole table straight away. The cached value decides the direction of the flip, so it has to
    ''' match the row; RefreshDataBase keeps them matched. Here page 1 means alarm 1's on/off switch
    ''' and page 2 the show-date switch.
    ''' </summary>
    Private Sub Panel1Image_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel1Image.Click

        If SETTINGSPAGE = 1 Then
            If Alarm1Acti = 1 Then
                Alarm1Acti = 0
                AlarmRow1.Active = 0
                NewClock.RcAlarmsTableAdapter1.Update(NewClock.RockClockDatabase1DataSet.RCAlarms)
                Panel1Image.Image = My.Resources.slider_off
            Else
                Alarm1Acti = 1
                AlarmRow1.Active = 1
                NewClock.RcAlarmsTableAdapter1.Update(NewClock.RockClockDatabase1DataSet.RCAlarms)
                Panel1Image.Image = My.Resources.slider_on
            End If
        End If
        If SETTINGSPAGE = 2 Then
            If ShowDateBox = 1 Then
                ShowDateBox = 0
                SettingsRow.ShowDate = 0
                NewClock.RcSettingsTableAdapter1.Update(NewClock.RockClockDatabase1DataSet.RCSettings)
                Panel1Image.Image = My.Resources.slider_off
            Else
                ShowDateBox = 1
                SettingsRow.ShowDate = 1
                NewClock.RcSettingsTableAdapter1.Update(NewClock.RockClockDatabase1DataSet.RCSettings)
                Panel1Image.Image = My.Resources.slider_on
            End If
        End If

    End Sub
    ''' <summary>
    ''' Same pattern as Panel1Image_Click: alarm 2 on the alarms page, the day-of-week highlight on
    ''' the display page.
    ''' </summary>
    Private Sub Panel2Image_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel2Image.Click

        If SETTINGSPAGE = 1 Then
            If Alarm2Acti = 1 Then
                Alarm2Acti = 0
                AlarmRow2.Active = 0
                NewClock.RcAlarmsTableAdapter1.Update(NewClock.RockClockDatabase1DataSet.RCAlarms)
                Panel2Image.Image = My.Resources.slider_off
            Else
                Alarm2Acti = 1
                AlarmRow2.Active = 1
                NewClock.RcAlarmsTableAdapter1.Update(NewClock.RockClockDatabase1DataSet.RCAlarms)
                Panel2Image.Image = My.Resources.slider_on
            End If
        End If
        If SETTINGSPAGE = 2 Then
            If ShowDayOfWeek = 1 Then
                ShowDayOfWeek = 0
                SettingsRow.ShowDOW = 0
                NewClock.RcSettingsTableAdapter1.Update(NewClock.RockClockDatabase1DataSet.RCSettings)
                Panel2Image.Image = My.Resources.slider_off
            Else
                ShowDayOfWeek = 1
                SettingsRow.ShowDOW = 1
                NewClock.RcSettingsTableAdapter1.Update(NewClock.RockClockDatabase1DataSet.RCSettings)
                Panel2Image.Image = My.Resources.slider_on
            End If
        End If
    End Sub
    ''' <summary>
    ''' On the alarms page this is alarm 3's on/off switch; on the display page it steps the clock
    ''' colour.
    ''' </summary>
    Private Sub Panel3Image_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel3Image.Click

        If SETTINGSPAGE = 1 Then
            If Alarm3Acti = 1 Then
                Alarm3Acti = 0
                AlarmRow3.Active = 0
                NewClock.RcAlarmsTableAdapter1.Update(NewClock.RockClockDatabase1DataSet.RCAlarms)
                Panel3Image.Image = My.Resources.slider_off
            Else
                Alarm3Acti = 1
                AlarmRow3.Active = 1
                NewClock.RcAlarmsTableAdapter1.Update(NewClock.RockClockDatabase1DataSet.RCAlarms)
                Panel3Image.Image = My.Resources.slider_on
            End If
        End If
        If SETTINGSPAGE = 2 Then
            ' The colour cycles 1 to 2 to 3 and back to 1. All three tests read StoredFGColor,
            ' which this handler never changes, so only one branch runs; setting StoredFGColor
            ' inside a branch would let the next test match too, so 1 would run on to 3.
            If StoredFGColor = 1 Then
                P3L2.Text = "Green"
                Panel3Image.BackColor = Color.Lime
                SettingsRow.SetColour = 2
                NewClock.RcSettingsTableAdapter1.Update(NewClock.RockClockDatabase1DataSet.RCSettings)
                SETFGCOLOUR = Color.Lime
            End If
            If StoredFGColor = 2 Then
                P3L2.Text = "Cyan"
                Panel3Image.BackColor = Color.Cyan
                SettingsRow.SetColour = 3
                NewClock.RcSettingsTableAdapter1.Update(NewClock.RockClockDatabase1DataSet.RCSettings)
                SETFGCOLOUR = Color.Cyan
            End If
            If StoredFGColor = 3 Then
                P3L2.Text = "Orange"
                Panel3Image.BackColor = Color.Orange
                SettingsRow.SetColour = 1
                NewClock.RcSettingsTableAdapter1.Update(NewClock.RockClockDatabase1DataSet.RCSettings)
                SETFGCOLOUR = Color.Orange
            End If
            ' The reload copies the new code into StoredFGColor, and redrawing page 2 brings the
            ' labels and swatch back in line with it.
            RefreshDataBase()
            SetUpControls(2)
        End If
    End Sub
    ''' <summary>
    ''' Alarm 4's on/off switch on the alarms page, the show-active-alarms switch on the display
    ''' page.
    ''' </summary>
    Private Sub Panel4Image_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel4Image.Click

        If SETTINGSPAGE = 1 Then 'PAGE ONE (AND ONLY ALARM PAGE)
            If Alarm4Acti = 1 Then
                Alarm4Acti = 0
                AlarmRow4.Active = 0
                NewClock.RcAlarmsTableAdapter1.Update(NewClock.RockClockDatabase1DataSet.RCAlarms)
                Panel4Image.Image = My.Resources.slider_off
            Else
                Alarm4Acti = 1
                AlarmRow4.Active = 1
                NewClock.RcAlarmsTableAdapter1.Update(NewClock.RockClockDatabase1DataSet.RCAlarms)
                Panel4Image.Image = My.Resources.slider_on
            End If
        End If
        If SETTINGSPAGE = 2 Then 'PAGE TWO (AND ONLY SETTINGS PAGE)
            If ShowActiveAlarms = 1 Then
                ShowActiveAlarms = 0
                SettingsRow.ShowActive = 0
                NewClock.RcSettingsTableAdapter1.Update(NewClock.RockClockDatabase1DataSet.RCSettings)
                Panel4Image.Image = My.Resources.slider_off
            Else
                ShowActiveAlarms = 1
                SettingsRow.ShowActive = 1
                NewClock.RcSettingsTableAdapter1.Update(NewClock.RockClockDatabase1DataSet.RCSettings)
                Panel4Image.Image = My.Resources.slider_on
            End If
        End If
    End Sub
    Private Sub Panel5Image_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel5Image.Click
        'IF PAGE IS SETTING PAGE 1 THEN PLAY ALARMSOUND ELSE IF IT IS PAGE 2 TOGGLE NEXT ALARM SHOW/HIDE
        If SETTINGSPAGE = 1 Then 'PAGE ONE (AND ONLY ALARM PAGE)
            ' The reload picks up the path saved by Panel5Actions before the file is checked.
            RefreshDataBase()
            Dim sndplayer As System.Media.SoundPlayer
            ' A stored path that names no existing file falls back to Alarm.wav in the Resources
            ' folder beside the running assembly, and the label is reset to "default", though the
            ' stored value itself is not changed.
            If System.IO.File.Exists(chosennoise) Then
                sndplayer = New System.Media.SoundPlayer(chosennoise)
                ' Play returns at once while the sound plays, so the handler does not wait for it
                ' to finish.
                sndplayer.Play()
            Else
                P5L2.Text = "default"
                sndplayer = New System.Media.SoundPlayer(IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location) & "\Resources\Alarm.wav")
                sndplayer.Play()
            End If
        End If
        ' On the display page this is the show-next-alarm switch, following the same
        ' flip-and-write pattern.
        If SETTINGSPAGE = 2 Then 'PAGE TWO (AND ONLY SETTINGS PAGE)
            If ShowNextAlarm = 1 Then
                ShowNextAlarm = 0
                SettingsRow.ShowNext = 0
                NewClock.RcSettingsTableAdapter1.Update(NewClock.RockClockDatabase1DataSet.RCSettings)
                Panel5Image.Image = My.Resources.slider_off

            Else
                ShowNextAlarm = 1
                SettingsRow.ShowNext = 1
                NewClock.RcSettingsTableAdapter1.Update(NewClock.RockClockDatabase1DataSet.RCSettings)
                Panel5Image.Image = My.Resources.slider_on
            End If

        End If
    End Sub
    ''' <summary>
    ''' Only the display page has a switch in row 6; on the alarms page the image is hidden and taps
    ''' do nothing here.
    ''' </summary>
    Private Sub Panel6Image_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel6Image.Click
        If SETTINGSPAGE = 2 Then 'PAGE TWO (AND ONLY SETTINGS PAGE)
            If VibrateSwitch = 1 Then
                VibrateSwitch = 0
                SettingsRow.Vibrate = 0
                NewClock.RcSettingsTableAdapter1.Update(NewClock.RockClockDatabase1DataSet.RCSettings)
                Panel6Image.Image = My.Resources.slider_off
            Else
                VibrateSwitch = 1
                SettingsRow.Vibrate = 1
                NewClock.RcSettingsTableAdapter1.Update(NewClock.RockClockDatabase1DataSet.RCSettings)
                Panel6Image.Image = My.Resources.slider_on
            End If
        End If

    End Sub
#End Region
#Region "setting controls"

    ''' <summary>
    ''' Clicks on a row panel and on both of its labels all go through one action method, so they
    ''' behave alike. On the display page the rows themselves do nothing; only their switch images
    ''' respond.
    ''' </summary>
    Private Sub Panel1Actions()
        If SETTINGSPAGE = 1 Then 'PAGE ONE (AND ONLY ALARM PAGE)
            SetalarmSelected(1)
        End If
    End Sub
    Private Sub Panel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel1.Click
        Panel1Actions()
    End Sub
    Private Sub P1L1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P1L1.Click
        Panel1Actions()
    End Sub
    Private Sub P1L2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P1L2.Click
        Panel1Actions()
    End Sub
    Private Sub Panel2Actions()
        If SETTINGSPAGE = 1 Then 'PAGE ONE (AND ONLY ALARM PAGE)
            SetalarmSelected(2)
        End If
    End Sub
    Private Sub Panel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel2.Click
        Panel2Actions()
    End Sub
    Private Sub P2L1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P2L1.Click
        Panel2Actions()
    End Sub
    Private Sub P2L2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P2L2.Click
        Panel2Actions()
    End Sub
    Private Sub Panel3Actions()
        If SETTINGSPAGE = 1 Then 'PAGE ONE (AND ONLY ALARM PAGE)
            SetalarmSelected(3)
        End If
    End Sub
    Private Sub P3L2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P3L2.Click
        Panel3Actions()
    End Sub
    Private Sub P3L1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P3L1.Click
        Panel3Actions()
    End Sub
    Private Sub Panel3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel3.Click
        Panel3Actions()
    End Sub
    Private Sub Panel4Actions()
        If SETTINGSPAGE = 1 Then 'PAGE ONE (AND ONLY ALARM PAGE)
            SetalarmSelected(4)
        End If
    End Sub
    Private Sub P4L2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P4L2.Click
        Panel4Actions()
    End Sub
    Private Sub P4L1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P4L1.Click
        Panel4Actions()
    End Sub
    Private Sub Panel4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel4.Click
        Panel4Actions()
    End Sub
    ''' <summary>
    ''' On the alarms page, picks a .wav file as the alarm sound, starting the dialog at the root
    ''' folder. The path is written to the settings row and table before chosennoise and the label
    ''' are updated, so the reload at the end reads the same path back.
    ''' </summary>
    Private Sub Panel5Actions()
        If SETTINGSPAGE = 1 Then
            Dim fd As New OpenFileDialog
            fd.InitialDirectory = ("\")
            fd.Filter = "WAV files (*.wav)|*.wav"
            ' Cancelling the dialog falls through to the reload with nothing changed.
            If fd.ShowDialog() = DialogResult.OK Then
                If System.IO.File.Exists("" & fd.FileName) Then
                    SettingsRow.SetAlmSound = fd.FileName
                    NewClock.RcSettingsTableAdapter1.Update(NewClock.RockClockDatabase1DataSet.RCSettings)
                    chosennoise = fd.FileName
                    justname = ""
                    justname = System.IO.Path.GetFileName(chosennoise)
                    P5L2.Text = justname
                Else
                    ' A chosen name that doesn't exist returns here without the reload below.
                    Exit Sub
                End If
            End If
            fd.Dispose()
            RefreshDataBase()

        End If
    End Sub
    Private Sub Panel5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel5.Click
        Panel5Actions()
    End Sub
    Private Sub P5L1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P5L1.Click
        Panel5Actions()
    End Sub
    Private Sub P5L2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P5L2.Click
        Panel5Actions()
    End Sub
    ''' <summary>
    ''' Row 6 on the alarms page is the snooze time, opened in the dialog's minutes-only layout with
    ''' code 99.
    ''' </summary>
    Private Sub Panel6Actions()
        If SETTINGSPAGE = 1 Then 'PAGE ONE (AND ONLY ALARM PAGE)
            SetalarmSelected(99)
        End If
        'VIBRATE IS ALREADY DEFINED IN LOADER AND CHANGED BY PANEL CLICK
    End Sub
    Private Sub Panel6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel6.Click
        Panel6Actions()
    End Sub
    Private Sub P6L1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P6L1.Click
        Panel6Actions()
    End Sub
    Private Sub P6L2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P6L2.Click
        Panel6Actions()
    End Sub

#End Region
#End Region

#Region "ALARM SETTING CODES"
    ''' <summary>
    ''' Which record the open dialog edits: 1 to 4 for the alarms, 99 for the snooze time, 0 for
    ''' none. SetalarmSelected sets it and OKBox1_Click_1 reads it and sets it back to 0.
    ''' </summary>
    Dim SETALARMSETTING As Integer

    ''' <summary>
    ''' Opens the edit dialog for alarm 1 to 4, or for the snooze time with 99. It disables every
    ''' control behind the dialog, centres it, colours the list selections with the clock colour,
    ''' reloads the data and then presets the lists and name box from the cached values; 0 shows the
    ''' hour and minute lists with no preset. The dialog stays open until OKBox1 is tapped.
    ''' </summary>
    Private Sub SetalarmSelected(ByVal SELECTEDALARM As Integer)
        Me.AutoScroll = False
        alarmpanelback.Image = My.Resources.DialogueBack
        alarmpanelback.Dock = DockStyle.Fill
        OKBox1.Image = My.Resources.Ok
        DIPanelTopBorder.BackColor = Color.Silver
        DIPanelBottomBorder.BackColor = Color.Silver
        DIPanelLeftBorder.BackColor = Color.Silver
        DIPanelRightBorder.BackColor = Color.Silver

        ' 0 converts to False, so every page control stays disabled until OKBox1_Click_1 calls
        ' Pageactive(1).
        Pageactive(0)

        SetAlarmPanel.Visible = True
        ' The running timer keeps re-centring the dialog on each tick, so it stays centred if the
        ' screen size changes.
        SFormTimer1.Enabled = True
        SetAlarmPanel.Location = New Point(Screen.PrimaryScreen.Bounds.Width / 2 - SetAlarmPanel.Width / 2, Screen.PrimaryScreen.Bounds.Height / 2 - SetAlarmPanel.Height / 2)
        ' The colour is worked out again from the stored code because SETFGCOLOUR is only set
        ' while page 2 is drawn, and the dialog opens from page 1.
        If StoredFGColor = 1 Then SETFGCOLOUR = Color.Orange
        If StoredFGColor = 2 Then SETFGCOLOUR = Color.Lime
        If StoredFGColor = 3 Then SETFGCOLOUR = Color.Cyan
        TouchListBox1.ItemBackgroundColorSelected = SETFGCOLOUR
        TouchListBox2.ItemBackgroundColorSelected = SETFGCOLOUR
        TouchListBox3.ItemBackgroundColorSelected = SETFGCOLOUR

        ' The reload comes before the lists are preset, so the presets are the stored values.
        RefreshDataBase()

        SetAlarmPanel.Focus()
        ' Hour and minute lists with an editable name are the default layout; the snooze branch
        ' below swaps in the single minutes list.
        TouchListBox1.Visible = True
        TouchListBox2.Visible = True
        NAMEBOX.Enabled = True
        TouchListBox3.Visible = False

        If SELECTEDALARM = 0 Then
            Exit Sub
        End If

        If SELECTEDALARM = 99 Then
            NAMEBOX.Text = "(minutes)"
            NAMEBOX.Enabled = False
            TouchListBox1.Visible = False
            TouchListBox2.Visible = False
            TouchListBox3.Visible = True
            ' Index equals minutes, so a snooze of 10 selects the item "10".
            TouchListBox3.SelectedIndex = SnoozeMin
            SETALARMSETTING = 99
            ' Clearing the parameter stops any later test from matching; it is passed by value, so
            ' the caller's argument is unaffected.
            SELECTEDALARM = 0
        End If

        If SELECTEDALARM = 1 Then
            NAMEBOX.Text = Alarm1Name
            ' Index equals the value, so hour 7 selects "07" and minute 30 selects "30".
            TouchListBox1.SelectedIndex = Alarm1Hour
            TouchListBox2.SelectedIndex = Alarm1Minu
            SETALARMSETTING = 1
            SELECTEDALARM = 0
        End If

        If SELECTEDALARM = 2 Then
            NAMEBOX.Text = Alarm2Name
            TouchListBox1.SelectedIndex = Alarm2Hour
            TouchListBox2.SelectedIndex = Alarm2Minu
            SETALARMSETTING = 2
            SELECTEDALARM = 0
        End If

        If SELECTEDALARM = 3 Then
            NAMEBOX.Text = Alarm3Name
            TouchListBox1.SelectedIndex = Alarm3Hour
            TouchListBox2.SelectedIndex = Alarm3Minu
            SETALARMSETTING = 3
            SELECTEDALARM = 0
        End If

        If SELECTEDALARM = 4 Then
            NAMEBOX.Text = Alarm4Name
            TouchListBox1.SelectedIndex = Alarm4Hour
            TouchListBox2.SelectedIndex = Alarm4Minu
            SETALARMSETTING = 4
            SELECTEDALARM = 0
        End If
    End Sub

    ''' <summary>
    ''' Saves the dialog's picks for the record named by SETALARMSETTING, closes the dialog, hides
    ''' the keyboard, re-enables the page and redraws the alarms page from a fresh reload. Each save
    ''' writes its table straight away.
    ''' </summary>
    Private Sub OKBox1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKBox1.Click
        SFormTimer1.Enabled = True
        If SETALARMSETTING = 99 Then
            ' With no minute picked, the snooze time falls back to 10 minutes.
            If TouchListBox3.SelectedIndex > -1 Then
                SettingsRow.SnoozeTime = TouchListBox3.SelectedIndex
                SnoozeMin = TouchListBox3.SelectedIndex
            Else : SettingsRow.SnoozeTime = 10
                SnoozeMin = 10
            End If
            NewClock.RcSettingsTableAdapter1.Update(NewClock.RockClockDatabase1DataSet.RCSettings)
        End If
        ' An alarm is saved only when both an hour and a minute are picked, with the name taken as
        ' typed; if either list has no selection nothing is changed for that alarm.
        If SETALARMSETTING = 1 And TouchListBox1.SelectedIndex > -1 And TouchListBox2.SelectedIndex > -1 Then
            AlarmRow1.Alarm_Name = NAMEBOX.Text
            AlarmRow1.SetHour = TouchListBox1.SelectedIndex
            AlarmRow1.SetMin = TouchListBox2.SelectedIndex
            NewClock.RcAlarmsTableAdapter1.Update(NewClock.RockClockDatabase1DataSet.RCAlarms)
        End If
        If SETALARMSETTING = 2 And TouchListBox1.SelectedIndex > -1 And TouchListBox2.SelectedIndex > -1 Then
            AlarmRow2.Alarm_Name = NAMEBOX.Text
            AlarmRow2.SetHour = TouchListBox1.SelectedIndex
            AlarmRow2.SetMin = TouchListBox2.SelectedIndex
            NewClock.RcAlarmsTableAdapter1.Update(NewClock.RockClockDatabase1DataSet.RCAlarms)
        End If
        If SETALARMSETTING = 3 And TouchListBox1.SelectedIndex > -1 And TouchListBox2.SelectedIndex > -1 Then
            AlarmRow3.Alarm_Name = NAMEBOX.Text
            AlarmRow3.SetHour = TouchListBox1.SelectedIndex
            AlarmRow3.SetMin = TouchListBox2.SelectedIndex
            NewClock.RcAlarmsTableAdapter1.Update(NewClock.RockClockDatabase1DataSet.RCAlarms)
        End If
        If SETALARMSETTING = 4 And TouchListBox1.SelectedIndex > -1 And TouchListBox2.SelectedIndex > -1 Then
            AlarmRow4.Alarm_Name = NAMEBOX.Text
            AlarmRow4.SetHour = TouchListBox1.SelectedIndex
            AlarmRow4.SetMin = TouchListBox2.SelectedIndex
            NewClock.RcAlarmsTableAdapter1.Update(NewClock.RockClockDatabase1DataSet.RCAlarms)
        End If

        ' In snooze mode this still tests the hidden hour and minute lists, so it only picks which
        ' way the dialog closes, not what was saved. Both ways hide the dialog and clear
        ' SETALARMSETTING.
        If TouchListBox1.SelectedIndex < 0 Or TouchListBox2.SelectedIndex < 0 Then
            SETALARMSETTING = 0
            SetAlarmPanel.Visible = False
        Else
            SETALARMSETTING = 0
            SetAlarmPanel.Visible = False
            Me.Focus()
            Me.Refresh()

            RefreshDataBase()
        End If
        ' Forcing SHOWSIP to 1 makes SIPBOX_Click take its hide branch, so the keyboard is hidden
        ' and the strip restored whether or not the keyboard had been shown.
        SHOWSIP = 1
        SIPBOX_Click()
        ' Re-enables the page, then reloads and redraws page 1, the only page the dialog opens
        ' from, so SETTINGSPAGE still matches what is shown.
        Pageactive(1)
        RefreshDataBase()
        SetUpControls(1)
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Enables or disables, all together, the strip buttons and every row panel, label and switch
    ''' image on rows 1 to 10, so nothing behind the edit dialog reacts to taps. Callers pass 0 or
    ''' 1, which convert to False and True; ByRef on a literal passes only a temporary, so nothing
    ''' is written back.
    ''' </summary>
    Private Sub Pageactive(ByRef TRUEFALSE As Boolean)
        If TRUEFALSE = True Then
            Button1.Enabled = True
            Button2.Enabled = True
            Button3.Enabled = True
            Button4.Enabled = True
            Button5.Enabled = True
            Button6.Enabled = True
            Panel1.Enabled = True
            P1L1.Enabled = True
            P1L2.Enabled = True
            Panel1Image.Enabled = True
            Panel2.Enabled = True
            P2L1.Enabled = True
            P2L2.Enabled = True
            Panel2Image.Enabled = True
            Panel3.Enabled = True
            P3L1.Enabled = True
            P3L2.Enabled = True
            Panel3Image.Enabled = True
            Panel4.Enabled = True
            P4L1.Enabled = True
            P4L2.Enabled = True
            Panel4Image.Enabled = True
            Panel5.Enabled = True
            P5L1.Enabled = True
            P5L2.Enabled = True
            Panel5Image.Enabled = True
            Panel6.Enabled = True
            P6L1.Enabled = True
            P6L2.Enabled = True
            Panel6Image.Enabled = True
            Panel7.Enabled = True
            P7L1.Enabled = True
            P7L2.Enabled = True
            Panel7Image.Enabled = True
            Panel8.Enabled = True
            P8L1.Enabled = True
            P8L2.Enabled = True
            Panel8Image.Enabled = True
            Panel9.Enabled = True
            P9L1.Enabled = True
            P9L2.Enabled = True
            Panel9Image.Enabled = True
            Panel10.Enabled = True
            P10L1.Enabled = True
            P10L2.Enabled = True
            Panel10Image.Enabled = True
        Else

            Button1.Enabled = False
            Button2.Enabled = False
            Button3.Enabled = False
            Button4.Enabled = False
            Button5.Enabled = False
            Button6.Enabled = False
            Panel1.Enabled = False
            P1L1.Enabled = False
            P1L2.Enabled = False
            Panel1Image.Enabled = False
            Panel2.Enabled = False
            P2L1.Enabled = False
            P2L2.Enabled = False
            Panel2Image.Enabled = False
            Panel3.Enabled = False
            P3L1.Enabled = False
            P3L2.Enabled = False
            Panel3Image.Enabled = False
            Panel4.Enabled = False
            P4L1.Enabled = False
            P4L2.Enabled = False
            Panel4Image.Enabled = False
            Panel5.Enabled = False
            P5L1.Enabled = False
            P5L2.Enabled = False
            Panel5Image.Enabled = False
            Panel6.Enabled = False
            P6L1.Enabled = False
            P6L2.Enabled = False
            Panel6Image.Enabled = False
            Panel7.Enabled = False
            P7L1.Enabled = False
            P7L2.Enabled = False
            Panel7Image.Enabled = False
            Panel8.Enabled = False
            P8L1.Enabled = False
            P8L2.Enabled = False
            Panel8Image.Enabled = False
            Panel9.Enabled = False
            P9L1.Enabled = False
            P9L2.Enabled = False
            Panel9Image.Enabled = False
            Panel10.Enabled = False
            P10L1.Enabled = False
            P10L2.Enabled = False
            Panel10Image.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Toggles the on-screen keyboard using SHOWSIP as its state: from 0 it hides the whole strip,
    ''' darkens its background and shows the keyboard; from 1 it restores the grey strip, shows the
    ''' scroll buttons only in landscape and hides the keyboard. The tick handler reads SHOWSIP too,
    ''' so the two stay in step.
    ''' </summary>
    Private Sub SIPBOX_Click()
        If SHOWSIP = 0 Then
            Me.ButtonPanel.BackColor = Color.Black
            Button1.Visible = False
            Button2.Visible = False
            Button3.Visible = False
            Button4.Visible = False
            Button5.Visible = False
            Button6.Visible = False
            SipShowIM(1)
            SHOWSIP = 1
        ElseIf SHOWSIP = 1 Then
            Me.ButtonPanel.BackColor = Color.Gray
            Button1.Visible = True
            Button2.Visible = True
            Button3.Visible = True
            Button4.Visible = True
            ' Unlike the tick handler, this shows the scroll buttons in landscape on any screen
            ' width.
            If Screen.PrimaryScreen.Bounds.Width > Screen.PrimaryScreen.Bounds.Height Then
                Button5.Visible = True
                Button6.Visible = True
            Else
                Button5.Visible = False
                Button6.Visible = False
            End If
            SipShowIM(0)
            SHOWSIP = 0
        End If
    End Sub

    ''' <summary>
    ''' Tapping the title panel or its label is the only way in this form to open the keyboard; a
    ''' second tap closes it again.
    ''' </summary>
    Private Sub TitlePanel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TitlePanel.Click
        SIPBOX_Click()
    End Sub

    Private Sub TitleLabel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TitleLabel.Click
        SIPBOX_Click()
    End Sub

#End Region

End Class
