Imports System.Drawing.Drawing2D
Imports System.Transactions
Imports System.Data.SqlTypes
Imports System.Data.SqlServerCe
Imports System.IO
Imports System.Reflection
Imports System.Media

Public Class Countdown
    Dim SetID As BindingManagerBase ''Variables For SQLCE Database
    Dim SettingsRow As RockClockDatabase1DataSet.RCSettingsRow
    Dim SettingsName As String
    Dim ShowActiveAlarms As Integer
    Dim ShowDayOfWeek As Integer
    Dim ShowDateBox As Integer
    Dim StoredFGColor As Integer
    Dim SetBGColour As System.Drawing.Color
    Dim SetFGColour As System.Drawing.Color
    Dim SetHIColour As System.Drawing.Color
    Dim ChosenNoise As String
    ''' <summary>
    ''' Each list is filled in order, so SelectedIndex equals the value shown: hours 0–99, minutes
    ''' and seconds 0–59. The lists must be filled before SortButtonGfx and SortCounterNumbers read
    ''' SelectedIndex. RefreshDataBase must run before RecolourScreen, which reads StoredFGColor.
    ''' </summary>
    Private Sub Countdown_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'this will load all the relevant information when this for first loads.
        Dim i As Integer ''Variable used for ListBox Adding function.
        Dim Item1 As mirabyte.Mobile.TouchControls.TouchListBox.TouchListItem ''Create first variable for TouchListBox1
        For i = 0 To 99 Step 1                                                     ''Populate the TouchListBox with data,(passing it via the variable item1 instead of .items.add method becouse
            Item1 = New mirabyte.Mobile.TouchControls.TouchListBox.TouchListItem()  ''of spacing, centering and reading issues + formatting.
            If i < 10 Then
                Item1.Text = "0" + i.ToString()
            Else
                Item1.Text = "" + i.ToString()
            End If
            HoursBox1.Items.Add(Item1)
        Next i
        Dim t As Integer
        Dim Item2 As mirabyte.Mobile.TouchControls.TouchListBox.TouchListItem ''Ceate second variable for TouchListBox2
        For t = 0 To 59 Step 1                                                    ''Populate the TouchListBox with data,(passing it via the variable item2 instead of .items.add method becouse
            Item2 = New mirabyte.Mobile.TouchControls.TouchListBox.TouchListItem() ''of spacing, centering and reading issues + formatting.
            If t < 10 Then
                Item2.Text = "0" + t.ToString()
            Else
                Item2.Text = "" + t.ToString()
            End If
            MinutesBox1.Items.Add(Item2)
        Next t
        Dim u As Integer
        Dim Item3 As mirabyte.Mobile.TouchControls.TouchListBox.TouchListItem ''Create third variable for TouchListBox3
        For u = 0 To 59 Step 1                                                    ''Populate the TouchListBox with data,(passing it via the variable item3 instead of .items.add method becouse
            Item3 = New mirabyte.Mobile.TouchControls.TouchListBox.TouchListItem() ''of spacing, centering and reading issues + formatting.
            If u < 10 Then
                Item3.Text = "0" + u.ToString()
            Else
                Item3.Text = "" + u.ToString()
            End If
            SecondsBox1.Items.Add(Item3)
        Next u
        RefreshDataBase()
        RecolourScreen()
        SortButtonGfx()
        SortCounterNumbers()

    End Sub

    ''' <summary>
    ''' This needs an RCSettings row with SetID 1; without it, SettingsRow is Nothing and reading
    ''' SetName throws. noisefile falls back to Resources\Alarm.wav in the executable's folder when
    ''' the setting is "default" or names a file that does not exist.
    ''' </summary>
    Private Sub RefreshDataBase() 'This will reload all the set values from the database
        ''Load the database first.
        NewClock.RcSettingsTableAdapter1.Fill(NewClock.RockClockDatabase1DataSet.RCSettings)
        SettingsRow = NewClock.RockClockDatabase1DataSet.RCSettings.FindBySetID(1)
        SettingsName = SettingsRow.SetName.ToString()
        ShowActiveAlarms = SettingsRow.ShowActive
        ShowDayOfWeek = SettingsRow.ShowDOW
        ShowDateBox = SettingsRow.ShowDate
        StoredFGColor = SettingsRow.SetColour
        ChosenNoise = SettingsRow.SetAlmSound
        If ChosenNoise = "default" Then
            noise = Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location)
            noisefile = noise + "\Resources\Alarm.wav"
        Else
            If File.Exists(ChosenNoise) Then
                noisefile = ChosenNoise
            Else
                noise = Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location)
                noisefile = noise + "\Resources\Alarm.wav"
            End If
        End If
    End Sub

    Private Sub RecolourScreen() ''Re-colours the screen
        SetBGColour = System.Drawing.Color.Black
        ' Only 1, 2 and 3 are mapped. Any other stored value leaves SetFGColour as it was before.
        If StoredFGColor = 1 Then SetFGColour = System.Drawing.Color.Orange
        If StoredFGColor = 2 Then SetFGColour = System.Drawing.Color.Lime
        If StoredFGColor = 3 Then SetFGColour = System.Drawing.Color.Cyan
        SetHIColour = System.Drawing.Color.Gold

        Me.BackColor = SetBGColour
        Me.ForeColor = SetFGColour
        CHourBox.BackColor = SetBGColour
        CHourBox.ForeColor = SetFGColour
        CMinBox.BackColor = SetBGColour
        CMinBox.ForeColor = SetFGColour

        CSecondsBox.BackColor = SetBGColour
        CSecondsBox.ForeColor = SetFGColour
        CTSBOX.BackColor = SetBGColour
        CTSBOX.ForeColor = SetFGColour

        dialogback1.Image = My.Resources.DialogueBack
        dialogback1.SizeMode = PictureBoxSizeMode.StretchImage
        dialogback1.Dock = DockStyle.Fill

        HoursBox1.ItemBackgroundColorSelected = SetFGColour
        MinutesBox1.ItemBackgroundColorSelected = SetFGColour
        SecondsBox1.ItemBackgroundColorSelected = SetFGColour
    End Sub
    ''Countdown Clock section of the program
    ''Declare all the variables for the Countdown Clock
    Dim ts As Integer = 0 ''TENTHS are refered to as TS
    Dim seconds As Integer = 0 ''Seconds are referred to as T
    Dim minutes As Integer = 0
    Dim hours As Integer = 0
    Dim CustomResult As Integer ''Result of the Enquiry , used in both Countdow and NewClock
    Dim DIASELECTION As String ''variable used in custom dialogue for resulting data (OK,CANCEL) sent from user.
    Dim DIAPURPOSE As String ''used in conjunction with the return result of custom dialogues

    ''' <summary>
    ''' Runs every 10 ms once CSSButton starts it, so ts counts hundredths from 99 down to 0. The
    ''' borrow checks run before the decrement at the end, so a field that reaches -1 on one tick is
    ''' corrected on the next. Example: 0:00:05 with ts 0 shows ts -1 after the first tick; on the
    ''' second tick it becomes 99, seconds becomes 4, and the decrement leaves ts at 98.
    ''' </summary>
    Private Sub Countdowntimer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Countdowntimer1.Tick
        ''different procedure to the standard lap time timers, becouse the countdown must act differently to the stopwatch
        ''here we try to offset a times for the first time we enter a negative loop
        If ts = -1 Then ''Check ForTenths being a negative number
            ts = 99 ''If it is, we set it to 99 instantly, so we get a true result
            seconds -= 1 ''As we have plucked one second we must remove one second from the second countdown, to show as NORMAL.
        End If
        If seconds = -1 Then ''Check the seconds timer for a negative number
            ts = 99 ''set(2)
            seconds = 59 ''If it is now less than zero, then we make it 59 instantly
            minutes -= 1 ''We also plucked another minute from the clock the first time, we now minus the minutes again to take into account the plucked number.
            NewClock.ForcePower() ''Force the power being turned off using the main NewClock Module
        End If
        If minutes = -1 Then ''Check the clocks minutes timer for a negative number.
            ts = 99 ''set(3)
            seconds = 59 ''set(4)
            minutes = 59 ''If the minutes have beer taken into a negative loop, then set the minutes to 59 without taking a minute off for the second time.
            If hours > -1 Then
                hours -= 1
            End If
        End If
        ' If a borrow takes hours below zero it wraps to 99, the top of the 00–99 range loaded
        ' into HoursBox1.
        If hours = -1 Then ''Check HOURS.
            hours = 99 ''Stop it being a negative number, MUST GO DOWN TO ZERO FIRST.
        End If
        ts -= 1
        ' This runs on every 10 ms tick while seconds is 0, 20 or 40, so about 100 times in each
        ' of those seconds, not once.
        If seconds = 0 Or seconds = 20 Or seconds = 40 Then NewClock.ForcePower() 'Force power being shut off x3 while 1 sec event handler is shut off.

        ''Add the above code for instanntaneous TENTHS TO START at their standard value, and not to subtract an offset TS value because ts already uses an offset (-1 as 1) rather than(0 as the first value)
        ''This itterative feedback loop will take the TENTHS of a second into a negative loop before correcting it.
        ''So we use the offset code to enfore a standard timer.
        ''also note becouse (99) in tenths has to be included in the range, unlike the numbers for time minutes and seconds,
        ''for which they are offset by starting the first loop at (-1), so the last itteration that is actually displayed is done so at (0) and not (-1)
        ''In this code we must anticipate the aboevuy reasoning to qurstion why we must acttually have a preset value of (TS = 99) in the offset code
        ''So incase you are trying to work it out, we must have TS = 99, so that it displays correctly.
        ''In the order you are tyring to work it out, this line of code is not executed in the real gameplay until after this boundary code has been processed once for the first time.

        If hours = 0 And minutes = 0 And seconds = 0 And ts = 0 Then CounterZero() ''If all the time values reach zero, then the counter zero dialogue should be called
        'Do The Formatting
        CHourBox.Text = Format(hours, "00")
        CMinBox.Text = ":" + Format(minutes, "00")
        CSecondsBox.Text = ":" + Format(seconds, "00")
        CTSBOX.Text = ":" + Format(ts, "00")
    End Sub
    ''This will set or restart the clocks
    Private Sub SortCounterNumbers()

        If HoursBox1.SelectedIndex > 0 Then
            hours = HoursBox1.SelectedIndex
        Else
            hours = 0
        End If
        If MinutesBox1.SelectedIndex > 0 Then
            minutes = MinutesBox1.SelectedIndex
        Else
            minutes = 0
        End If
        If SecondsBox1.SelectedIndex > 0 Then
            seconds = SecondsBox1.SelectedIndex
        Else
            seconds = 0
        End If
        If hours < 10 Then
            CHourBox.Text = "0" + hours.ToString
        Else
            CHourBox.Text = "" + hours.ToString
        End If
        If minutes < 10 Then
            CMinBox.Text = ":0" + minutes.ToString
        Else
            CMinBox.Text = ":" + minutes.ToString
        End If
        If seconds < 10 Then
            CSecondsBox.Text = ":0" + seconds.ToString
        Else
            CSecondsBox.Text = ":" + seconds.ToString
        End If

    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        If Countdowntimer1.Enabled = True Then
            Dim msgstat As MsgBoxResult = MsgBox("This will stop the Countdown!" + vbLf + "Are you sure?", MsgBoxStyle.YesNo)
            ' msgstat.ToString gives the enum member name, so "No" matches MsgBoxResult.No.
            If msgstat.ToString = "No" Then Exit Sub
            Countdowntimer1.Enabled = False
            NewClock.NewClockTimer1.Enabled = True
            ' The form is hidden, not closed, so the countdown values and list selections are
            ' still there when it is shown again.
            Me.Hide()
            NewClock.Show()
        Else
            Countdowntimer1.Enabled = False
            NewClock.NewClockTimer1.Enabled = True
            Me.Hide()
            NewClock.Show()
        End If

    End Sub
    ''Properties for starting the countdown clock
    Private Sub CSSButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSSButton.Click
        If Countdowntimer1.Enabled = False Then
            ' All four fields must be zero to skip the run. A paused countdown with only
            ' hundredths left still starts.
            If hours = 0 And minutes = 0 And seconds = 0 And ts = 0 Then

                CounterZero()
                Exit Sub
            End If
            ' An interval of 10 ms makes each tick one hundredth of a second, which matches the
            ' 99-to-0 range of ts.
            Countdowntimer1.Interval = 10
            Countdowntimer1.Enabled = True
            CFormTimer1.Enabled = False
            HoursBox1.Enabled = False
            MinutesBox1.Enabled = False
            SecondsBox1.Enabled = False
        Else

            Countdowntimer1.Enabled = False
            CFormTimer1.Enabled = True

        End If
        SortButtonGfx()

    End Sub
    ''Graphics for starting the countdown clock
    Private Sub SortButtonGfx() Handles CFormTimer1.Tick
        If Countdowntimer1.Enabled = True Then
            CSSButton.Image = My.Resources.pstop
        Else
            CSSButton.Image = My.Resources.play
        End If

        If HoursBox1.SelectedIndex > -1 And HoursBox1.Enabled = True Then
            hours = HoursBox1.SelectedIndex
            If HoursBox1.SelectedIndex < 10 Then
                CHourBox.Text = "0" + CStr(HoursBox1.SelectedIndex)
            Else : CHourBox.Text = CStr(HoursBox1.SelectedIndex)
            End If
        End If
        If MinutesBox1.SelectedIndex > -1 And MinutesBox1.Enabled = True Then
            minutes = MinutesBox1.SelectedIndex
            If MinutesBox1.SelectedIndex < 10 Then
                CMinBox.Text = ":0" + CStr(MinutesBox1.SelectedIndex)
            Else
                CMinBox.Text = ":" + CStr(MinutesBox1.SelectedIndex)
            End If
        End If
        If SecondsBox1.SelectedIndex > -1 And SecondsBox1.Enabled = True Then
            seconds = SecondsBox1.SelectedIndex
            If SecondsBox1.SelectedIndex < 10 Then
                CSecondsBox.Text = ":0" + CStr(SecondsBox1.SelectedIndex)
            Else : CSecondsBox.Text = ":" + CStr(SecondsBox1.SelectedIndex)

            End If

        End If
        Refresh()
    End Sub
    ''If the countdown reaches zero.
    Private Sub CounterZero() ''Activate Countdown alarm.
        Countdowntimer1.Enabled = False
        CFormTimer1.Enabled = True
        SortButtonGfx()
        NewClock.ForcePower()
        CPanel1.Hide()
        ' CANCELBUTTON is False, so only the OK button, DIARESULT2, can close this alert.
        CustomDialogue(Color.Red, Color.Yellow, True, "Countdown Alert", "ZERO", "LARGE", "", True, False, True, noisefile, True, "Countdown")
    End Sub
    ''The Reset button for the countdown clock
    Private Sub CResetButton1_Click(sender As System.Object, e As System.EventArgs) Handles CResetButton1.Click
        Countdowntimer1.Enabled = False
        hours = 0
        minutes = 0
        seconds = 0
        ' ts must be zeroed here because SortCounterNumbers only sets hours, minutes and seconds.
        ts = 0
        CTSBOX.Text = ":00"
        HoursBox1.SelectedIndex = 0
        MinutesBox1.SelectedIndex = 0
        SecondsBox1.SelectedIndex = 0
        HoursBox1.Enabled = True
        MinutesBox1.Enabled = True
        SecondsBox1.Enabled = True
        CFormTimer1.Enabled = True
        SortCounterNumbers()
        SortButtonGfx()
    End Sub
    ''LOAD THE CUSTOM DIALOGUE BOX
    Dim ALERTSTATE As Integer ''stores the flashing state of the dialogue
    Dim ALERTCOLOR1 As System.Drawing.Color
    Dim ALERTCOLOR2 As System.Drawing.Color
    Dim DIAFLASHVALUE As Boolean ''used for storing whether or not dialogue border will flash
    Dim noise As String
    Dim noisefile As String
    Dim TEMPSOUNDVAL As String
    Dim Player As SoundPlayer
    Dim PlayerStatus As String
    Public Sub CustomDialogue(ByVal SETCOLOR1 As System.Drawing.Color, ByVal SETCOLOR2 As System.Drawing.Color, ByVal DIAFLASH As Boolean, ByVal DIATITLE As String, ByVal DIATEXT As String, ByVal TEXTSIZE As String, ByVal SMALLNOTE As String, ByVal OKBUTTON As Boolean, ByVal CANCELBUTTON As Boolean, ByVal SOUNDENABLED As Boolean, Optional ByVal SOUNDFILE As String = "default", Optional ByVal SOUNDLOOP As Boolean = False, Optional ByVal PRESET As String = "NULL") ' 'COLOR - SFORM - STIME - DIATTEXTLABEL - TEXTSIZE - SMALL TEXT - OK - CANCEL
        ALERTCOLOR1 = SETCOLOR1
        ALERTCOLOR2 = SETCOLOR2
        DIASELECTION = ""
        CustomResult = Nothing
        ALERTSTATE = 0 ''reset the variable that stores the flashing state.
        TEMPSOUNDVAL = "" ''Variable used to store the sound file if it is a non-default file
        PlayerStatus = "Idle"
        DIASELECTION = "NULL"
        ' The panel is centred on the screen bounds. On a 240 by 320 screen with the 169 by 120
        ' panel this is (120 - 84.5, 160 - 60) = (35.5, 100). The conversion to Integer rounds
        ' this to (36, 100).
        DIPANEL.Location = New Point(Screen.PrimaryScreen.Bounds.Width / 2 - DIPANEL.Width / 2, Screen.PrimaryScreen.Bounds.Height / 2 - DIPANEL.Height / 2)
        DIALabel.Text = DIATITLE '' LOADS THE LABEL WITH THE TOP MESSAGE
        ' A TEXTSIZE other than LARGE, MEDIUM or SMALL leaves the font from the previous dialogue.
        If TEXTSIZE.ToUpper = "LARGE" Then DIATextLabel.Font = New Font("Tahoma", 32, System.Drawing.FontStyle.Regular) 'SETS THE MAIN BODY OF TEXT WITH CORRECT SIZE PARAMETERS IF IT IS CLASSIFIED
        If TEXTSIZE.ToUpper = "MEDIUM" Then DIATextLabel.Font = New Font("Tahoma", 12, System.Drawing.FontStyle.Regular)
        If TEXTSIZE.ToUpper = "SMALL" Then DIATextLabel.Font = New Font("Tahoma", 7.5, System.Drawing.FontStyle.Regular) 'FINALLY SMALL AT A PREDETERMINED SIZE
        DIATextLabel.Text = DIATEXT 'THE MESSAGE OR DIALOAGUE TEXT IS LOADED
        If OKBUTTON = True Then
            DIAPanelButton2.Visible = True
            DIAPanelButton2.Image = My.Resources.Ok 'The OK BUTTON.
        Else
            DIAPanelButton2.Visible = False
        End If
        If CANCELBUTTON = True Then
            DIAPanelButton1.Visible = True
            DIAPanelButton1.Image = My.Resources.No 'The CANCEL BUTTON
        Else
            DIAPanelButton1.Visible = False
        End If
        DIACONTENTPanel.BackColor = ALERTCOLOR1 'Sets the complete colours of the dialogue box to the set colour.
        DIPanelBottomBorder.BackColor = ALERTCOLOR1
        DIPanelLeftBorder.BackColor = ALERTCOLOR1
        DIPanelTopBorder.BackColor = ALERTCOLOR1
        DIPanelRightBorder.BackColor = ALERTCOLOR1
        DIPanelBottomBorder.BackColor = ALERTCOLOR1
        DIASMALLTextLabel.Text = SMALLNOTE ''loads the bottom of the panel with the warning text of choice
        DIPANEL.Visible = True 'turns the information panel to visible to show the dialogue, as well as to bring it to the front.
        DIPANEL.BringToFront()
        ALERTSTATE = 0 'flash reset
        If SOUNDENABLED = True And SOUNDFILE <> "default" Then
            If File.Exists(SOUNDFILE) Then ''this code will select and loop a non default sound file.
                PlayerStatus = "PLAYING" ''updates the global variable with the player status so that in other procedures where this value exists in the global memory, it can be called upon.
                TEMPSOUNDVAL = SOUNDFILE
                Player = New SoundPlayer(SOUNDFILE)
                Player.PlayLooping()
            End If
        ElseIf SOUNDENABLED = True And SOUNDFILE = "default" Then ''this code loops the current default sound file.
            PlayerStatus = "PLAYING"
            noise = Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location)
            noisefile = noise + "\Resources\Alarm.wav"
            SOUNDFILE = noisefile
            TEMPSOUNDVAL = SOUNDFILE
            Player = New SoundPlayer(SOUNDFILE)
            Player.PlayLooping()
        End If
        ' DIAPURPOSE keeps the last preset that was not "NULL". Both result handlers call ToUpper
        ' on it, so a preset must have been given before a button is clicked.
        If PRESET <> "NULL" Then DIAPURPOSE = PRESET
        If DIAPURPOSE <> "NULL" Then
            If DIAPURPOSE = "Alarm" Then ''presets DIALOG BOXES
                DIAPanelButton1.Image = My.Resources.No ''adds a cancel button to the alarm when alarm rings
                Refresh()
            End If
        End If
        DIATimer2.Enabled = True
        If DIAFLASH = True Then ''a condition to check if the dialogue is set to flash/not, and thus creating a pointer for when (if) it should flash.
            DIAFLASHVALUE = True
            ' The first DIABorders call here paints ALERTCOLOR1 and sets ALERTSTATE to 1. The
            ' first timer tick therefore shows ALERTCOLOR2, giving one full colour cycle per
            ' second.
            DIABorders() 'starts the flashing proceedure if the condition is met.
        Else
            DIAFLASHVALUE = False 'keeps the dialogue non-flashing.
        End If
    End Sub

    ''' <summary>
    ''' A button click only sets DIASELECTION. The panel closes on the next 500 ms tick, not at the
    ''' click. Each tick also turns CFormTimer1 off and keeps the Back menu disabled while the
    ''' dialogue is up.
    ''' </summary>
    Public Function DIATicker() Handles DIATimer2.Tick 'Timer for the DIALOGUE BOX FLASH
        CFormTimer1.Enabled = False
        MenuItem1.Enabled = False
        DIPANEL.Location = New Point(Screen.PrimaryScreen.Bounds.Width / 2 - DIPANEL.Width / 2, Screen.PrimaryScreen.Bounds.Height / 2 - DIPANEL.Height / 2) 'auto-centralizes the dialogue box if it is changed during gameplay.
        DIPANEL.Focus()
        If DIAFLASHVALUE = True Then DIABorders() 'initiates the dialogue box flash proceedure
        If DIASELECTION = "Ok" Then
            DIACLOSE()
        End If
        If DIASELECTION = "Cancel" Then
            DIACLOSE()
        End If
        Return DIASELECTION 'closes the dialogue box if a button is clicked.
    End Function

    Public Sub DIABorders() ' Flasher for the Custom Dialouge Box

        If ALERTSTATE = 0 Then ''depreciated code for flashing
            DIACONTENTPanel.BackColor = ALERTCOLOR1
            DIPanelBottomBorder.BackColor = ALERTCOLOR1
            DIPanelLeftBorder.BackColor = ALERTCOLOR1
            DIPanelTopBorder.BackColor = ALERTCOLOR1
            DIPanelRightBorder.BackColor = ALERTCOLOR1
            DIPanelBottomBorder.BackColor = ALERTCOLOR1
            ALERTSTATE = 1
            Exit Sub
        End If
        If ALERTSTATE = 1 Then ''depreciated code for flash
            DIACONTENTPanel.BackColor = ALERTCOLOR2
            DIPanelBottomBorder.BackColor = ALERTCOLOR2
            DIPanelLeftBorder.BackColor = ALERTCOLOR2
            DIPanelTopBorder.BackColor = ALERTCOLOR2
            DIPanelRightBorder.BackColor = ALERTCOLOR2
            DIPanelBottomBorder.BackColor = ALERTCOLOR2
            ALERTSTATE = 0
            Exit Sub
        End If
    End Sub

    Public Sub DIARESULT1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DIAPanelButton1.Click ''RESULT 1 is activated with the CANCEL BUTTON
        DIASELECTION = "Cancel"
        CustomResult = 1 ''ALTERS FLOW CONTROL DEPENDING ON WHAT DIALOGUE APPERS WHEN
        If PlayerStatus = "PLAYING" Then ''DEPENDING ON THE SOUND FILE.
            Player.Stop()
            Player = New SoundPlayer(TEMPSOUNDVAL) ''stops the alarm sound properties
            Player.Stop()
        End If
        If DIAPURPOSE = "Alarm" Then
        End If
        If DIAPURPOSE.ToUpper = "COUNTDOWN" Then CPanel1.Show() ''Shows the user the first screen to set up the countdown upon reset
    End Sub

    Public Sub DIARESULT2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DIAPanelButton2.Click ''Result 2 is activated with the OK BUTTON
        DIASELECTION = "Ok"
        CustomResult = 2 ''alters flow control according to the different events and calls in the program flow
        If PlayerStatus = "PLAYING" Then ''Checks to see if the dialogue box is set to play an alarm.
            Player.Stop()
            Player = New SoundPlayer(TEMPSOUNDVAL) ''this stops the alarm sound as the code progresses.
            Player.Stop()
        End If
        If DIAPURPOSE.ToUpper = "ALARM" Then
        End If
        ' The lists are enabled again so the next countdown can be picked. CPanel1 was hidden by
        ' CounterZero.
        If DIAPURPOSE.ToUpper = "COUNTDOWN" Then
            CPanel1.Show()
            HoursBox1.Enabled = True
            MinutesBox1.Enabled = True
            SecondsBox1.Enabled = True
        End If
    End Sub

    Sub DIACLOSE() ''CLOSES THE DIALOGUE BOX
        DIATimer2.Enabled = False
        CFormTimer1.Enabled = True
        MenuItem1.Enabled = True
        DIPANEL.Visible = False
    End Sub
End Class
