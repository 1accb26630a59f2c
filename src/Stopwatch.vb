' A stopwatch form with two timers that advance separate hundredths, seconds, minutes and hours
' counters: one for total elapsed time and one for the current lap, each written into its own set
' of labels. On load it reads the settings row with SetID 1 through NewClock's table adapter, and
' that row's stored colour code picks the foreground colour. The start/stop button switches both
' timers together at a 10 ms interval, and a form timer swaps the button image to match. The lap
' button records the lap labels as a list item and restarts only the lap counters, while reset and
' clear zero both counter sets.
Imports System.Drawing.Color
Public Class Stopwatch

    '***VARIABLES - Form
    Dim SetID As BindingManagerBase
    Dim SettingsRow As RockClockDatabase1DataSet.RCSettingsRow
    Dim SettingsName As String
    Dim ShowActiveAlarms As Integer
    Dim ShowDayOfWeek As Integer
    Dim ShowDateBox As Integer
    Dim StoredFGColor As Integer

    '***VARIABLES - COLOUR HELP
    Dim SetBGColour As System.Drawing.Color
    Dim SetFGColour As System.Drawing.Color
    Dim SetHIColour As System.Drawing.Color

    '***VARIABLES - Stopwatch
    Dim ts As Integer = New Integer
    Dim seconds As Integer = New Integer
    Dim minutes As Integer = New Integer
    Dim hours As Integer = New Integer

    ''' <summary>
    ''' Total counters, advanced by Stopwatch1; the lap button leaves them running untouched.
    ''' </summary>
    Dim tots As Integer = New Integer
    Dim totseconds As Integer = New Integer
    Dim totminutes As Integer = New Integer
    Dim tothours As Integer = New Integer


    Dim LAPDISPLAY As mirabyte.Mobile.TouchControls.TouchListBox.TouchListItem = New mirabyte.Mobile.TouchControls.TouchListBox.TouchListItem
    ''' <summary>
    ''' Number given to the next recorded lap; only ClrBox1 sets it back to 1, so a plain reset
    ''' keeps the numbering going.
    ''' </summary>
    Dim LAPNUMBER As Integer = 1

    '**** FORM LOAD ROUTINE
    Private Sub Stopwatch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Must run before ReColourScreen, which reads the StoredFGColor value loaded here.
        RefreshDataBase() ' Refresh Database - make sure the properties are CLEAN
        ReColourScreen()
        SortButtonGfx()
        Me.Refresh()
    End Sub
    '***Refresh database settings data
    Private Sub RefreshDataBase()
        NewClock.RcSettingsTableAdapter1.Fill(NewClock.RockClockDatabase1DataSet.RCSettings)
        ' Takes the row whose key is 1 from the freshly filled RCSettings table.
        SettingsRow = NewClock.RockClockDatabase1DataSet.RCSettings.FindBySetID(1)
        SettingsName = SettingsRow.SetName.ToString
        ShowActiveAlarms = SettingsRow.ShowActive
        ShowDayOfWeek = SettingsRow.ShowDOW
        ShowDateBox = SettingsRow.ShowDate
        StoredFGColor = SettingsRow.SetColour

    End Sub

    Private Sub Stopwatch1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Stopwatch1.Tick
        ' Each wrap check runs before the labels are written, so no unit ever shows its limit. The
        ' hundredths show 00 to 99 and roll over on the 100th tick, so one shown second is 100
        ' ticks, one second at a 10 ms interval. Hours never wrap and grow past two digits.
        If tots = 100 Then
            tots = 0
            totseconds = totseconds + 1
        End If
        If totseconds = 60 Then
            totseconds = 0
            totminutes = totminutes + 1

        End If
        If totminutes = 60 Then
            totminutes = 0
            tothours = tothours + 1
        End If

        TotHrMin.Text = Format(tothours, "00") & ":" & Format(totminutes, "00")
        TotSec.Text = ":" & Format(totseconds, "00")
        TotTS.Text = ":" & Format(tots, "00")
        tots = tots + 1
    End Sub

    ''' <summary>
    ''' Same wrap order as the total counter, applied to the lap counters. For example, ts 100,
    ''' seconds 59 and minutes 59 all wrap in one tick, so hours goes up by one and the lap shows
    ''' hh:00:00:00.
    ''' </summary>
    Private Sub Stopwatch2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Stopwatch2.Tick
        If ts = 100 Then
            ts = 0
            seconds = seconds + 1
        End If
        If seconds = 60 Then
            seconds = 0
            minutes = minutes + 1

        End If
        If minutes = 60 Then
            minutes = 0
            hours = hours + 1
        End If

        HrMin.Text = Format(hours, "00") & ":" & Format(minutes, "00")
        Sec.Text = ":" & Format(seconds, "00")
        TSBOX.Text = ":" & Format(ts, "00")
        ts = ts + 1
    End Sub


    Private Sub ReColourScreen()
        SetBGColour = Color.Black

        ' Only codes 1 to 3 pick a colour; any other value leaves SetFGColour as it was.
        If StoredFGColor = 1 Then
            SetFGColour = Color.Orange
        End If
        If StoredFGColor = 2 Then
            SetFGColour = Color.Lime
        End If
        If StoredFGColor = 3 Then
            SetFGColour = Color.Cyan
        End If

        SetHIColour = Color.Gold

        Me.BackColor = SetBGColour
        Me.ForeColor = SetFGColour

        HrMin.ForeColor = SetFGColour
        HrMin.BackColor = SetBGColour
        TotHrMin.ForeColor = SetFGColour
        TotHrMin.BackColor = SetBGColour
        Sec.ForeColor = SetFGColour
        Sec.BackColor = SetBGColour
        TotSec.ForeColor = SetFGColour
        TotSec.BackColor = SetBGColour
        TSBOX.ForeColor = SetFGColour
        TSBOX.BackColor = SetBGColour
        TotTS.ForeColor = SetFGColour
        TotTS.BackColor = SetBGColour
        LapLabel1.ForeColor = SetHIColour
        LapLabel1.BackColor = SetBGColour
        TotLabel1.ForeColor = SetHIColour
        TotLabel1.BackColor = SetBGColour
        ' The selected lap item is highlighted in the same foreground colour as the digits.
        LapTimeBox1.ItemBackgroundColorSelected = SetFGColour

        dialogback1.Image = My.Resources.DialogueBack
        dialogback1.SizeMode = PictureBoxSizeMode.StretchImage
        dialogback1.Dock = DockStyle.Fill
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        ' Confirmation is asked only while the total timer runs. Both branches then do the same
        ' stop-and-return steps. The reply is tested by comparing its enum name with "No".
        If Stopwatch1.Enabled = True Then
            Dim Response As MsgBoxResult
            Response = MsgBox("This will stop the Stopwatch!" & Chr(10) & "Are you sure?", MsgBoxStyle.YesNo)
            If Response.ToString = "No" Then
                Exit Sub
            Else
                Stopwatch1.Enabled = False
                Stopwatch2.Enabled = False
                ' NewClock's timer is re-enabled before it is shown. This form is only hidden, not
                ' closed, so its counters and lap list keep their values.
                NewClock.NewClockTimer1.Enabled = True
                NewClock.Show()
                Me.Hide()
            End If


        Else
            Stopwatch1.Enabled = False
            Stopwatch2.Enabled = False
            NewClock.NewClockTimer1.Enabled = True
            NewClock.Show()
            Me.Hide()
        End If

    End Sub
    Private Sub SSButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SSButton.Click
        ' Only Stopwatch1 is tested, because the two timers are always switched together. The 10
        ' ms interval is what makes 100 ticks equal one shown second.
        If Stopwatch1.Enabled = False Then
            Stopwatch1.Interval = 10
            Stopwatch2.Interval = 10
            Stopwatch1.Enabled = True
            Stopwatch2.Enabled = True
        Else
            Stopwatch1.Enabled = False
            Stopwatch2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Runs once on load and again on every FormTimer tick. It shows the stop image only while both
    ''' timers run.
    ''' </summary>
    Private Sub SortButtonGfx() Handles FormTimer.Tick
        If Stopwatch1.Enabled = True And Stopwatch2.Enabled = True Then
            SSButton.Image = My.Resources.pstop
        Else
            SSButton.Image = My.Resources.play

        End If
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Stops timing and zeros both counter sets, but keeps the lap list and LAPNUMBER.
    ''' </summary>
    Private Sub ResetButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetButton1.Click
        Stopwatch1.Enabled = False
        Stopwatch2.Enabled = False
        ts = 0
        seconds = 0
        minutes = 0
        hours = 0
        HrMin.Text = "00:00"
        Sec.Text = ":00"
        TSBOX.Text = ":00"

        tots = 0
        totseconds = 0
        totminutes = 0
        tothours = 0

        TotHrMin.Text = "00:00"
        TotSec.Text = ":00"
        TotTS.Text = ":00"
    End Sub

    Private Sub LapTimeButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LapTimeButton1.Click

        Dim LAPDISPLAY As mirabyte.Mobile.TouchControls.TouchListBox.TouchListItem = New mirabyte.Mobile.TouchControls.TouchListBox.TouchListItem
        Dim IndexCapture As Integer = New Integer
        ' The selection is saved so it can be put back after the list is changed and redrawn.
        IndexCapture = LapTimeBox1.SelectedIndex

        ' Pads lap numbers below 10, so lap 7 reads "LAP #07" and lap 12 reads "LAP #12". SubText
        ' joins the lap labels' current text; for example "00:01", ":23" and ":45" become
        ' "00:01:23:45".
        If LAPNUMBER < 10 Then
            LAPDISPLAY.Text = "LAP #" & "0" & LAPNUMBER.ToString
            LAPDISPLAY.SubText = "" & HrMin.Text.ToString & Sec.Text.ToString & TSBOX.Text.ToString
        Else
            LAPDISPLAY.Text = "LAP #" & LAPNUMBER.ToString
            LAPDISPLAY.SubText = "" & HrMin.Text.ToString & Sec.Text.ToString & TSBOX.Text.ToString

        End If

        LapTimeBox1.MoveItemUp(-1)
        ' The first lap is appended and later laps are inserted at index 0, so the newest lap is
        ' always on top.
        If LAPNUMBER > 1 Then
            LapTimeBox1.Items.Insert(0, LAPDISPLAY)
        Else
            LapTimeBox1.Items.Add(LAPDISPLAY)
        End If

        LapTimeBox1.UpdateList()
        LapTimeBox1.Update()
        LapTimeBox1.Refresh()
        LapTimeBox1.SelectedIndex = IndexCapture

        LAPNUMBER = LAPNUMBER + 1

        ' Only the lap counters restart. The total keeps counting, and Stopwatch2 keeps running if
        ' it was enabled.
        ts = 0
        seconds = 0
        minutes = 0
        hours = 0
        HrMin.Text = "00:00"
        Sec.Text = ":00"
        TSBOX.Text = ":00"
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Like reset, this stops both timers and zeros both counter sets. It also empties the lap list
    ''' and restarts lap numbering at 1.
    ''' </summary>
    Private Sub ClrBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClrBox1.Click
        LapTimeBox1.Items.Clear()
        LAPNUMBER = 1
        LapTimeBox1.UpdateList()
        LapTimeBox1.Update()
        LapTimeBox1.Refresh()
        Stopwatch1.Enabled = False
        Stopwatch2.Enabled = False
        ts = 0
        seconds = 0
        minutes = 0
        hours = 0

        tots = 0
        totseconds = 0
        totminutes = 0
        tothours = 0

        HrMin.Text = "00:00"
        Sec.Text = ":00"
        TSBOX.Text = ":00"
        TotHrMin.Text = "00:00"
        TotSec.Text = ":00"
        TotTS.Text = ":00"

    End Sub
End Class
