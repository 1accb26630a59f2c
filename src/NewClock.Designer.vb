Imports mirabyte.Mobile.TouchControls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NewClock
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Private mainMenu1 As System.Windows.Forms.MainMenu

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.ExtrasSubMenu = New System.Windows.Forms.MenuItem
        Me.StopwatchMenuItem = New System.Windows.Forms.MenuItem
        Me.CTimerMenuItem = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.SettingsMenuItem = New System.Windows.Forms.MenuItem
        Me.MenuItem9 = New System.Windows.Forms.MenuItem
        Me.AboutMenuItem = New System.Windows.Forms.MenuItem
        Me.ExitMenuItem = New System.Windows.Forms.MenuItem
        Me.RockClockDatabase1DataSet = New RockClock.RockClockDatabase1DataSet
        Me.RcAlarmsTableAdapter1 = New RockClock.RockClockDatabase1DataSetTableAdapters.RCAlarmsTableAdapter
        Me.RcSettingsTableAdapter1 = New RockClock.RockClockDatabase1DataSetTableAdapters.RCSettingsTableAdapter
        Me.NewClockTimer1 = New System.Windows.Forms.Timer
        Me.PSecLabel = New System.Windows.Forms.Label
        Me.BellBox1 = New System.Windows.Forms.PictureBox
        Me.ActiveInfoLabel = New System.Windows.Forms.Label
        Me.DIPANEL = New System.Windows.Forms.Panel
        Me.DIACONTENTPanel = New System.Windows.Forms.Panel
        Me.DIATextLabel = New System.Windows.Forms.Label
        Me.DIALabel = New System.Windows.Forms.Label
        Me.AlertButtonPanel = New System.Windows.Forms.Panel
        Me.DIASMALLTextLabel = New System.Windows.Forms.Label
        Me.DIAPanelButton1 = New System.Windows.Forms.PictureBox
        Me.DIAPanelButton2 = New System.Windows.Forms.PictureBox
        Me.DIPanelRightBorder = New System.Windows.Forms.Panel
        Me.DIPanelLeftBorder = New System.Windows.Forms.Panel
        Me.DIPanelBottomBorder = New System.Windows.Forms.Panel
        Me.DIPanelTopBorder = New System.Windows.Forms.Panel
        Me.DIATimer1 = New System.Windows.Forms.Timer
        Me.DatePanel1 = New System.Windows.Forms.Panel
        Me.DateLabel1 = New System.Windows.Forms.Label
        Me.DayPanel1 = New System.Windows.Forms.Panel
        Me.DayLabel7 = New System.Windows.Forms.Label
        Me.DayLabel6 = New System.Windows.Forms.Label
        Me.DayLabel5 = New System.Windows.Forms.Label
        Me.DayLabel4 = New System.Windows.Forms.Label
        Me.DayLabel3 = New System.Windows.Forms.Label
        Me.DayLabel2 = New System.Windows.Forms.Label
        Me.DayLabel1 = New System.Windows.Forms.Label
        Me.DayPanel2 = New System.Windows.Forms.Panel
        Me.DayLabel14 = New System.Windows.Forms.Label
        Me.DayLabel13 = New System.Windows.Forms.Label
        Me.DayLabel12 = New System.Windows.Forms.Label
        Me.DayLabel11 = New System.Windows.Forms.Label
        Me.DayLabel10 = New System.Windows.Forms.Label
        Me.DayLabel9 = New System.Windows.Forms.Label
        Me.DayLabel8 = New System.Windows.Forms.Label
        Me.PHRLabel = New System.Windows.Forms.Label
        Me.PHMinLabel = New System.Windows.Forms.Label
        Me.PHCOLONLabel = New System.Windows.Forms.Label
        Me.LBellBox1 = New System.Windows.Forms.PictureBox
        Me.LPSecLabel = New System.Windows.Forms.Label
        Me.LPHCOLONLabel = New System.Windows.Forms.Label
        Me.LPHMinLabel = New System.Windows.Forms.Label
        Me.LPHRLabel = New System.Windows.Forms.Label
        Me.ShowNextLabel = New System.Windows.Forms.Label
        CType(Me.RockClockDatabase1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DIPANEL.SuspendLayout()
        Me.DIACONTENTPanel.SuspendLayout()
        Me.AlertButtonPanel.SuspendLayout()
        Me.DatePanel1.SuspendLayout()
        Me.DayPanel1.SuspendLayout()
        Me.DayPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.MenuItem1)
        '
        'MenuItem1
        '
        Me.MenuItem1.MenuItems.Add(Me.ExtrasSubMenu)
        Me.MenuItem1.MenuItems.Add(Me.MenuItem8)
        Me.MenuItem1.MenuItems.Add(Me.SettingsMenuItem)
        Me.MenuItem1.MenuItems.Add(Me.MenuItem9)
        Me.MenuItem1.MenuItems.Add(Me.AboutMenuItem)
        Me.MenuItem1.MenuItems.Add(Me.ExitMenuItem)
        Me.MenuItem1.Text = "^"
        '
        'ExtrasSubMenu
        '
        Me.ExtrasSubMenu.MenuItems.Add(Me.StopwatchMenuItem)
        Me.ExtrasSubMenu.MenuItems.Add(Me.CTimerMenuItem)
        Me.ExtrasSubMenu.Text = "Extras"
        '
        'StopwatchMenuItem
        '
        Me.StopwatchMenuItem.Text = "Stopwatch"
        '
        'CTimerMenuItem
        '
        Me.CTimerMenuItem.Text = "Countdown Timer"
        '
        'MenuItem8
        '
        Me.MenuItem8.Text = "-"
        '
        'SettingsMenuItem
        '
        Me.SettingsMenuItem.Text = "Settings"
        '
        'MenuItem9
        '
        Me.MenuItem9.Text = "-"
        '
        'AboutMenuItem
        '
        Me.AboutMenuItem.Text = "About"
        '
        'ExitMenuItem
        '
        Me.ExitMenuItem.Text = "Exit"
        '
        'RockClockDatabase1DataSet
        '
        Me.RockClockDatabase1DataSet.DataSetName = "RockClockDatabase1DataSet"
        Me.RockClockDatabase1DataSet.Prefix = ""
        Me.RockClockDatabase1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RcAlarmsTableAdapter1
        '
        Me.RcAlarmsTableAdapter1.ClearBeforeFill = True
        '
        'RcSettingsTableAdapter1
        '
        Me.RcSettingsTableAdapter1.ClearBeforeFill = True
        '
        'NewClockTimer1
        '
        Me.NewClockTimer1.Interval = 1000
        '
        'PSecLabel
        '
        Me.PSecLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PSecLabel.Font = New System.Drawing.Font("SF Aftershock Debris Condensed", 14.0!, System.Drawing.FontStyle.Regular)
        Me.PSecLabel.Location = New System.Drawing.Point(198, 109)
        Me.PSecLabel.Name = "PSecLabel"
        Me.PSecLabel.Size = New System.Drawing.Size(33, 18)
        Me.PSecLabel.Text = ": 00"
        '
        'BellBox1
        '
        Me.BellBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.BellBox1.Location = New System.Drawing.Point(200, 89)
        Me.BellBox1.Name = "BellBox1"
        Me.BellBox1.Size = New System.Drawing.Size(30, 30)
        '
        'ActiveInfoLabel
        '
        Me.ActiveInfoLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ActiveInfoLabel.Font = New System.Drawing.Font("SF Aftershock Debris Condensed", 10.0!, System.Drawing.FontStyle.Regular)
        Me.ActiveInfoLabel.Location = New System.Drawing.Point(54, 201)
        Me.ActiveInfoLabel.Name = "ActiveInfoLabel"
        Me.ActiveInfoLabel.Size = New System.Drawing.Size(132, 62)
        Me.ActiveInfoLabel.Text = "ActiveInfoLabel"
        '
        'DIPANEL
        '
        Me.DIPANEL.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DIPANEL.BackColor = System.Drawing.Color.Red
        Me.DIPANEL.Controls.Add(Me.DIACONTENTPanel)
        Me.DIPANEL.Controls.Add(Me.DIALabel)
        Me.DIPANEL.Controls.Add(Me.AlertButtonPanel)
        Me.DIPANEL.Controls.Add(Me.DIPanelRightBorder)
        Me.DIPANEL.Controls.Add(Me.DIPanelLeftBorder)
        Me.DIPANEL.Controls.Add(Me.DIPanelBottomBorder)
        Me.DIPANEL.Controls.Add(Me.DIPanelTopBorder)
        Me.DIPANEL.Location = New System.Drawing.Point(36, 89)
        Me.DIPANEL.Name = "DIPANEL"
        Me.DIPANEL.Size = New System.Drawing.Size(169, 120)
        Me.DIPANEL.Visible = False
        '
        'DIACONTENTPanel
        '
        Me.DIACONTENTPanel.BackColor = System.Drawing.Color.Red
        Me.DIACONTENTPanel.Controls.Add(Me.DIATextLabel)
        Me.DIACONTENTPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DIACONTENTPanel.Location = New System.Drawing.Point(4, 25)
        Me.DIACONTENTPanel.Name = "DIACONTENTPanel"
        Me.DIACONTENTPanel.Size = New System.Drawing.Size(161, 56)
        '
        'DIATextLabel
        '
        Me.DIATextLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DIATextLabel.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.DIATextLabel.Location = New System.Drawing.Point(0, 4)
        Me.DIATextLabel.Name = "DIATextLabel"
        Me.DIATextLabel.Size = New System.Drawing.Size(161, 48)
        Me.DIATextLabel.Text = "Text"
        Me.DIATextLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'DIALabel
        '
        Me.DIALabel.BackColor = System.Drawing.Color.DarkRed
        Me.DIALabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.DIALabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Italic)
        Me.DIALabel.ForeColor = System.Drawing.Color.White
        Me.DIALabel.Location = New System.Drawing.Point(4, 4)
        Me.DIALabel.Name = "DIALabel"
        Me.DIALabel.Size = New System.Drawing.Size(161, 21)
        Me.DIALabel.Text = "DIALABEL"
        Me.DIALabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'AlertButtonPanel
        '
        Me.AlertButtonPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AlertButtonPanel.Controls.Add(Me.DIASMALLTextLabel)
        Me.AlertButtonPanel.Controls.Add(Me.DIAPanelButton1)
        Me.AlertButtonPanel.Controls.Add(Me.DIAPanelButton2)
        Me.AlertButtonPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.AlertButtonPanel.Location = New System.Drawing.Point(4, 81)
        Me.AlertButtonPanel.Name = "AlertButtonPanel"
        Me.AlertButtonPanel.Size = New System.Drawing.Size(161, 35)
        '
        'DIASMALLTextLabel
        '
        Me.DIASMALLTextLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DIASMALLTextLabel.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Italic)
        Me.DIASMALLTextLabel.Location = New System.Drawing.Point(35, 3)
        Me.DIASMALLTextLabel.Name = "DIASMALLTextLabel"
        Me.DIASMALLTextLabel.Size = New System.Drawing.Size(90, 28)
        Me.DIASMALLTextLabel.Text = "Small Text"
        Me.DIASMALLTextLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'DIAPanelButton1
        '
        Me.DIAPanelButton1.Dock = System.Windows.Forms.DockStyle.Left
        Me.DIAPanelButton1.Location = New System.Drawing.Point(0, 0)
        Me.DIAPanelButton1.Name = "DIAPanelButton1"
        Me.DIAPanelButton1.Size = New System.Drawing.Size(35, 35)
        Me.DIAPanelButton1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'DIAPanelButton2
        '
        Me.DIAPanelButton2.Dock = System.Windows.Forms.DockStyle.Right
        Me.DIAPanelButton2.Location = New System.Drawing.Point(126, 0)
        Me.DIAPanelButton2.Name = "DIAPanelButton2"
        Me.DIAPanelButton2.Size = New System.Drawing.Size(35, 35)
        Me.DIAPanelButton2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'DIPanelRightBorder
        '
        Me.DIPanelRightBorder.BackColor = System.Drawing.Color.Red
        Me.DIPanelRightBorder.Dock = System.Windows.Forms.DockStyle.Right
        Me.DIPanelRightBorder.Location = New System.Drawing.Point(165, 4)
        Me.DIPanelRightBorder.Name = "DIPanelRightBorder"
        Me.DIPanelRightBorder.Size = New System.Drawing.Size(4, 112)
        '
        'DIPanelLeftBorder
        '
        Me.DIPanelLeftBorder.BackColor = System.Drawing.Color.Red
        Me.DIPanelLeftBorder.Dock = System.Windows.Forms.DockStyle.Left
        Me.DIPanelLeftBorder.Location = New System.Drawing.Point(0, 4)
        Me.DIPanelLeftBorder.Name = "DIPanelLeftBorder"
        Me.DIPanelLeftBorder.Size = New System.Drawing.Size(4, 112)
        '
        'DIPanelBottomBorder
        '
        Me.DIPanelBottomBorder.BackColor = System.Drawing.Color.Red
        Me.DIPanelBottomBorder.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DIPanelBottomBorder.Location = New System.Drawing.Point(0, 116)
        Me.DIPanelBottomBorder.Name = "DIPanelBottomBorder"
        Me.DIPanelBottomBorder.Size = New System.Drawing.Size(169, 4)
        '
        'DIPanelTopBorder
        '
        Me.DIPanelTopBorder.BackColor = System.Drawing.Color.Red
        Me.DIPanelTopBorder.Dock = System.Windows.Forms.DockStyle.Top
        Me.DIPanelTopBorder.Location = New System.Drawing.Point(0, 0)
        Me.DIPanelTopBorder.Name = "DIPanelTopBorder"
        Me.DIPanelTopBorder.Size = New System.Drawing.Size(169, 4)
        '
        'DIATimer1
        '
        Me.DIATimer1.Interval = 500
        '
        'DatePanel1
        '
        Me.DatePanel1.Controls.Add(Me.DateLabel1)
        Me.DatePanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DatePanel1.Location = New System.Drawing.Point(0, 268)
        Me.DatePanel1.Name = "DatePanel1"
        Me.DatePanel1.Size = New System.Drawing.Size(240, 26)
        Me.DatePanel1.Visible = False
        '
        'DateLabel1
        '
        Me.DateLabel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DateLabel1.Font = New System.Drawing.Font("SF Aftershock Debris Condensed", 10.0!, System.Drawing.FontStyle.Regular)
        Me.DateLabel1.Location = New System.Drawing.Point(0, 11)
        Me.DateLabel1.Name = "DateLabel1"
        Me.DateLabel1.Size = New System.Drawing.Size(240, 15)
        Me.DateLabel1.Text = "DateLabel1"
        Me.DateLabel1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'DayPanel1
        '
        Me.DayPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DayPanel1.Controls.Add(Me.DayLabel7)
        Me.DayPanel1.Controls.Add(Me.DayLabel6)
        Me.DayPanel1.Controls.Add(Me.DayLabel5)
        Me.DayPanel1.Controls.Add(Me.DayLabel4)
        Me.DayPanel1.Controls.Add(Me.DayLabel3)
        Me.DayPanel1.Controls.Add(Me.DayLabel2)
        Me.DayPanel1.Controls.Add(Me.DayLabel1)
        Me.DayPanel1.Location = New System.Drawing.Point(0, 130)
        Me.DayPanel1.Name = "DayPanel1"
        Me.DayPanel1.Size = New System.Drawing.Size(240, 35)
        Me.DayPanel1.Visible = False
        '
        'DayLabel7
        '
        Me.DayLabel7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DayLabel7.Font = New System.Drawing.Font("SF Aftershock Debris Condensed", 9.0!, System.Drawing.FontStyle.Regular)
        Me.DayLabel7.Location = New System.Drawing.Point(208, 10)
        Me.DayLabel7.Name = "DayLabel7"
        Me.DayLabel7.Size = New System.Drawing.Size(28, 15)
        Me.DayLabel7.Text = "Sun"
        Me.DayLabel7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'DayLabel6
        '
        Me.DayLabel6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DayLabel6.Font = New System.Drawing.Font("SF Aftershock Debris Condensed", 9.0!, System.Drawing.FontStyle.Regular)
        Me.DayLabel6.Location = New System.Drawing.Point(174, 10)
        Me.DayLabel6.Name = "DayLabel6"
        Me.DayLabel6.Size = New System.Drawing.Size(28, 15)
        Me.DayLabel6.Text = "Sat"
        Me.DayLabel6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'DayLabel5
        '
        Me.DayLabel5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DayLabel5.Font = New System.Drawing.Font("SF Aftershock Debris Condensed", 9.0!, System.Drawing.FontStyle.Regular)
        Me.DayLabel5.Location = New System.Drawing.Point(140, 10)
        Me.DayLabel5.Name = "DayLabel5"
        Me.DayLabel5.Size = New System.Drawing.Size(28, 15)
        Me.DayLabel5.Text = "Fri"
        Me.DayLabel5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'DayLabel4
        '
        Me.DayLabel4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DayLabel4.Font = New System.Drawing.Font("SF Aftershock Debris Condensed", 9.0!, System.Drawing.FontStyle.Regular)
        Me.DayLabel4.Location = New System.Drawing.Point(106, 10)
        Me.DayLabel4.Name = "DayLabel4"
        Me.DayLabel4.Size = New System.Drawing.Size(28, 15)
        Me.DayLabel4.Text = "Thu"
        Me.DayLabel4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'DayLabel3
        '
        Me.DayLabel3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DayLabel3.Font = New System.Drawing.Font("SF Aftershock Debris Condensed", 9.0!, System.Drawing.FontStyle.Regular)
        Me.DayLabel3.Location = New System.Drawing.Point(72, 10)
        Me.DayLabel3.Name = "DayLabel3"
        Me.DayLabel3.Size = New System.Drawing.Size(28, 15)
        Me.DayLabel3.Text = "Wed"
        Me.DayLabel3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'DayLabel2
        '
        Me.DayLabel2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DayLabel2.Font = New System.Drawing.Font("SF Aftershock Debris Condensed", 9.0!, System.Drawing.FontStyle.Regular)
        Me.DayLabel2.Location = New System.Drawing.Point(38, 10)
        Me.DayLabel2.Name = "DayLabel2"
        Me.DayLabel2.Size = New System.Drawing.Size(28, 15)
        Me.DayLabel2.Text = "Tue"
        Me.DayLabel2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'DayLabel1
        '
        Me.DayLabel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DayLabel1.Font = New System.Drawing.Font("SF Aftershock Debris Condensed", 9.0!, System.Drawing.FontStyle.Regular)
        Me.DayLabel1.Location = New System.Drawing.Point(4, 10)
        Me.DayLabel1.Name = "DayLabel1"
        Me.DayLabel1.Size = New System.Drawing.Size(28, 15)
        Me.DayLabel1.Text = "Mon"
        Me.DayLabel1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'DayPanel2
        '
        Me.DayPanel2.Controls.Add(Me.DayLabel14)
        Me.DayPanel2.Controls.Add(Me.DayLabel13)
        Me.DayPanel2.Controls.Add(Me.DayLabel12)
        Me.DayPanel2.Controls.Add(Me.DayLabel11)
        Me.DayPanel2.Controls.Add(Me.DayLabel10)
        Me.DayPanel2.Controls.Add(Me.DayLabel9)
        Me.DayPanel2.Controls.Add(Me.DayLabel8)
        Me.DayPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.DayPanel2.Location = New System.Drawing.Point(0, 0)
        Me.DayPanel2.Name = "DayPanel2"
        Me.DayPanel2.Size = New System.Drawing.Size(240, 35)
        '
        'DayLabel14
        '
        Me.DayLabel14.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DayLabel14.Font = New System.Drawing.Font("SF Aftershock Debris Condensed", 12.0!, System.Drawing.FontStyle.Regular)
        Me.DayLabel14.Location = New System.Drawing.Point(208, 10)
        Me.DayLabel14.Name = "DayLabel14"
        Me.DayLabel14.Size = New System.Drawing.Size(28, 15)
        Me.DayLabel14.Text = "Sun"
        Me.DayLabel14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'DayLabel13
        '
        Me.DayLabel13.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DayLabel13.Font = New System.Drawing.Font("SF Aftershock Debris Condensed", 12.0!, System.Drawing.FontStyle.Regular)
        Me.DayLabel13.Location = New System.Drawing.Point(174, 10)
        Me.DayLabel13.Name = "DayLabel13"
        Me.DayLabel13.Size = New System.Drawing.Size(28, 15)
        Me.DayLabel13.Text = "Sat"
        Me.DayLabel13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'DayLabel12
        '
        Me.DayLabel12.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DayLabel12.Font = New System.Drawing.Font("SF Aftershock Debris Condensed", 12.0!, System.Drawing.FontStyle.Regular)
        Me.DayLabel12.Location = New System.Drawing.Point(140, 10)
        Me.DayLabel12.Name = "DayLabel12"
        Me.DayLabel12.Size = New System.Drawing.Size(28, 15)
        Me.DayLabel12.Text = "Fri"
        Me.DayLabel12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'DayLabel11
        '
        Me.DayLabel11.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DayLabel11.Font = New System.Drawing.Font("SF Aftershock Debris Condensed", 12.0!, System.Drawing.FontStyle.Regular)
        Me.DayLabel11.Location = New System.Drawing.Point(106, 10)
        Me.DayLabel11.Name = "DayLabel11"
        Me.DayLabel11.Size = New System.Drawing.Size(28, 15)
        Me.DayLabel11.Text = "Thu"
        Me.DayLabel11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'DayLabel10
        '
        Me.DayLabel10.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DayLabel10.Font = New System.Drawing.Font("SF Aftershock Debris Condensed", 12.0!, System.Drawing.FontStyle.Regular)
        Me.DayLabel10.Location = New System.Drawing.Point(72, 10)
        Me.DayLabel10.Name = "DayLabel10"
        Me.DayLabel10.Size = New System.Drawing.Size(28, 15)
        Me.DayLabel10.Text = "Wed"
        Me.DayLabel10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'DayLabel9
        '
        Me.DayLabel9.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DayLabel9.Font = New System.Drawing.Font("SF Aftershock Debris Condensed", 12.0!, System.Drawing.FontStyle.Regular)
        Me.DayLabel9.Location = New System.Drawing.Point(38, 10)
        Me.DayLabel9.Name = "DayLabel9"
        Me.DayLabel9.Size = New System.Drawing.Size(28, 15)
        Me.DayLabel9.Text = "Tue"
        Me.DayLabel9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'DayLabel8
        '
        Me.DayLabel8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DayLabel8.Font = New System.Drawing.Font("SF Aftershock Debris Condensed", 12.0!, System.Drawing.FontStyle.Regular)
        Me.DayLabel8.Location = New System.Drawing.Point(4, 10)
        Me.DayLabel8.Name = "DayLabel8"
        Me.DayLabel8.Size = New System.Drawing.Size(28, 15)
        Me.DayLabel8.Text = "Mon"
        Me.DayLabel8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PHRLabel
        '
        Me.PHRLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PHRLabel.Font = New System.Drawing.Font("SF Aftershock Debris", 30.0!, System.Drawing.FontStyle.Regular)
        Me.PHRLabel.Location = New System.Drawing.Point(10, 89)
        Me.PHRLabel.Name = "PHRLabel"
        Me.PHRLabel.Size = New System.Drawing.Size(93, 38)
        Me.PHRLabel.Text = "00 "
        Me.PHRLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PHMinLabel
        '
        Me.PHMinLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PHMinLabel.Font = New System.Drawing.Font("SF Aftershock Debris", 30.0!, System.Drawing.FontStyle.Regular)
        Me.PHMinLabel.Location = New System.Drawing.Point(109, 89)
        Me.PHMinLabel.Name = "PHMinLabel"
        Me.PHMinLabel.Size = New System.Drawing.Size(98, 38)
        Me.PHMinLabel.Text = "00 "
        Me.PHMinLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PHCOLONLabel
        '
        Me.PHCOLONLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PHCOLONLabel.Font = New System.Drawing.Font("SF Aftershock Debris", 30.0!, System.Drawing.FontStyle.Regular)
        Me.PHCOLONLabel.Location = New System.Drawing.Point(95, 89)
        Me.PHCOLONLabel.Name = "PHCOLONLabel"
        Me.PHCOLONLabel.Size = New System.Drawing.Size(23, 38)
        Me.PHCOLONLabel.Text = ":"
        Me.PHCOLONLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LBellBox1
        '
        Me.LBellBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LBellBox1.Location = New System.Drawing.Point(-19, 56)
        Me.LBellBox1.Name = "LBellBox1"
        Me.LBellBox1.Size = New System.Drawing.Size(30, 30)
        '
        'LPSecLabel
        '
        Me.LPSecLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LPSecLabel.Font = New System.Drawing.Font("SF Aftershock Debris Condensed", 14.0!, System.Drawing.FontStyle.Regular)
        Me.LPSecLabel.Location = New System.Drawing.Point(227, 133)
        Me.LPSecLabel.Name = "LPSecLabel"
        Me.LPSecLabel.Size = New System.Drawing.Size(33, 18)
        Me.LPSecLabel.Text = ": 00"
        Me.LPSecLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LPHCOLONLabel
        '
        Me.LPHCOLONLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LPHCOLONLabel.Font = New System.Drawing.Font("SF Aftershock Debris", 48.0!, System.Drawing.FontStyle.Regular)
        Me.LPHCOLONLabel.Location = New System.Drawing.Point(109, 76)
        Me.LPHCOLONLabel.Name = "LPHCOLONLabel"
        Me.LPHCOLONLabel.Size = New System.Drawing.Size(23, 75)
        Me.LPHCOLONLabel.Text = ":"
        Me.LPHCOLONLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LPHMinLabel
        '
        Me.LPHMinLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LPHMinLabel.Font = New System.Drawing.Font("SF Aftershock Debris", 48.0!, System.Drawing.FontStyle.Regular)
        Me.LPHMinLabel.Location = New System.Drawing.Point(117, 76)
        Me.LPHMinLabel.Name = "LPHMinLabel"
        Me.LPHMinLabel.Size = New System.Drawing.Size(160, 75)
        Me.LPHMinLabel.Text = "00 "
        Me.LPHMinLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LPHRLabel
        '
        Me.LPHRLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LPHRLabel.Font = New System.Drawing.Font("SF Aftershock Debris", 48.0!, System.Drawing.FontStyle.Regular)
        Me.LPHRLabel.Location = New System.Drawing.Point(-37, 76)
        Me.LPHRLabel.Name = "LPHRLabel"
        Me.LPHRLabel.Size = New System.Drawing.Size(157, 75)
        Me.LPHRLabel.Text = "00 "
        Me.LPHRLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ShowNextLabel
        '
        Me.ShowNextLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ShowNextLabel.Font = New System.Drawing.Font("SF Aftershock Debris Condensed", 10.0!, System.Drawing.FontStyle.Regular)
        Me.ShowNextLabel.Location = New System.Drawing.Point(0, 60)
        Me.ShowNextLabel.Name = "ShowNextLabel"
        Me.ShowNextLabel.Size = New System.Drawing.Size(50, 18)
        Me.ShowNextLabel.Text = "Label1"
        '
        'NewClock
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(240, 294)
        Me.ControlBox = False
        Me.Controls.Add(Me.ShowNextLabel)
        Me.Controls.Add(Me.LBellBox1)
        Me.Controls.Add(Me.LPSecLabel)
        Me.Controls.Add(Me.LPHCOLONLabel)
        Me.Controls.Add(Me.LPHMinLabel)
        Me.Controls.Add(Me.LPHRLabel)
        Me.Controls.Add(Me.PSecLabel)
        Me.Controls.Add(Me.BellBox1)
        Me.Controls.Add(Me.PHCOLONLabel)
        Me.Controls.Add(Me.PHMinLabel)
        Me.Controls.Add(Me.PHRLabel)
        Me.Controls.Add(Me.DayPanel2)
        Me.Controls.Add(Me.DayPanel1)
        Me.Controls.Add(Me.DatePanel1)
        Me.Controls.Add(Me.ActiveInfoLabel)
        Me.Controls.Add(Me.DIPANEL)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Menu = Me.mainMenu1
        Me.Name = "NewClock"
        Me.Text = "Belvitro RockClock"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RockClockDatabase1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DIPANEL.ResumeLayout(False)
        Me.DIACONTENTPanel.ResumeLayout(False)
        Me.AlertButtonPanel.ResumeLayout(False)
        Me.DatePanel1.ResumeLayout(False)
        Me.DayPanel1.ResumeLayout(False)
        Me.DayPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RockClockDatabase1DataSet As RockClock.RockClockDatabase1DataSet
    Friend WithEvents RcAlarmsTableAdapter1 As RockClock.RockClockDatabase1DataSetTableAdapters.RCAlarmsTableAdapter
    Friend WithEvents RcSettingsTableAdapter1 As RockClock.RockClockDatabase1DataSetTableAdapters.RCSettingsTableAdapter
    Friend WithEvents NewClockTimer1 As System.Windows.Forms.Timer
    Friend WithEvents PSecLabel As System.Windows.Forms.Label
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents ExtrasSubMenu As System.Windows.Forms.MenuItem
    Friend WithEvents StopwatchMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents CTimerMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents SettingsMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents AboutMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents ExitMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents BellBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ActiveInfoLabel As System.Windows.Forms.Label
    Friend WithEvents DIPANEL As System.Windows.Forms.Panel
    Friend WithEvents DIALabel As System.Windows.Forms.Label
    Friend WithEvents AlertButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents DIAPanelButton2 As System.Windows.Forms.PictureBox
    Friend WithEvents DIPanelRightBorder As System.Windows.Forms.Panel
    Friend WithEvents DIPanelLeftBorder As System.Windows.Forms.Panel
    Friend WithEvents DIPanelBottomBorder As System.Windows.Forms.Panel
    Friend WithEvents DIPanelTopBorder As System.Windows.Forms.Panel
    Friend WithEvents DIAPanelButton1 As System.Windows.Forms.PictureBox
    Friend WithEvents DIACONTENTPanel As System.Windows.Forms.Panel
    Friend WithEvents DIATextLabel As System.Windows.Forms.Label
    Friend WithEvents DIASMALLTextLabel As System.Windows.Forms.Label
    Friend WithEvents DIATimer1 As System.Windows.Forms.Timer
    Friend WithEvents DatePanel1 As System.Windows.Forms.Panel
    Friend WithEvents DateLabel1 As System.Windows.Forms.Label
    Friend WithEvents DayPanel1 As System.Windows.Forms.Panel
    Friend WithEvents DayLabel7 As System.Windows.Forms.Label
    Friend WithEvents DayLabel6 As System.Windows.Forms.Label
    Friend WithEvents DayLabel5 As System.Windows.Forms.Label
    Friend WithEvents DayLabel4 As System.Windows.Forms.Label
    Friend WithEvents DayLabel3 As System.Windows.Forms.Label
    Friend WithEvents DayLabel2 As System.Windows.Forms.Label
    Friend WithEvents DayLabel1 As System.Windows.Forms.Label
    Friend WithEvents DayPanel2 As System.Windows.Forms.Panel
    Friend WithEvents DayLabel14 As System.Windows.Forms.Label
    Friend WithEvents DayLabel13 As System.Windows.Forms.Label
    Friend WithEvents DayLabel12 As System.Windows.Forms.Label
    Friend WithEvents DayLabel11 As System.Windows.Forms.Label
    Friend WithEvents DayLabel10 As System.Windows.Forms.Label
    Friend WithEvents DayLabel9 As System.Windows.Forms.Label
    Friend WithEvents DayLabel8 As System.Windows.Forms.Label
    Friend WithEvents PHRLabel As System.Windows.Forms.Label
    Friend WithEvents PHMinLabel As System.Windows.Forms.Label
    Friend WithEvents PHCOLONLabel As System.Windows.Forms.Label
    Friend WithEvents LBellBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LPSecLabel As System.Windows.Forms.Label
    Friend WithEvents LPHCOLONLabel As System.Windows.Forms.Label
    Friend WithEvents LPHMinLabel As System.Windows.Forms.Label
    Friend WithEvents LPHRLabel As System.Windows.Forms.Label
    Friend WithEvents ShowNextLabel As System.Windows.Forms.Label


End Class
