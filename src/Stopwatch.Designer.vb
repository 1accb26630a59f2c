<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Stopwatch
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Stopwatch))
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.Stopwatch1 = New System.Windows.Forms.Timer
        Me.HrMin = New System.Windows.Forms.Label
        Me.Sec = New System.Windows.Forms.Label
        Me.TSBOX = New System.Windows.Forms.Label
        Me.FormTimer = New System.Windows.Forms.Timer
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ClrBox1 = New System.Windows.Forms.PictureBox
        Me.LapTimeBox1 = New mirabyte.Mobile.TouchControls.TouchListBox
        Me.LapTimeButton1 = New System.Windows.Forms.PictureBox
        Me.ResetButton1 = New System.Windows.Forms.PictureBox
        Me.SSButton = New System.Windows.Forms.PictureBox
        Me.dialogback1 = New System.Windows.Forms.PictureBox
        Me.LapLabel1 = New System.Windows.Forms.Label
        Me.TotLabel1 = New System.Windows.Forms.Label
        Me.TotHrMin = New System.Windows.Forms.Label
        Me.TotSec = New System.Windows.Forms.Label
        Me.TotTS = New System.Windows.Forms.Label
        Me.Stopwatch2 = New System.Windows.Forms.Timer
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.MenuItem1)
        '
        'MenuItem1
        '
        Me.MenuItem1.Text = "Back"
        '
        'Stopwatch1
        '
        Me.Stopwatch1.Interval = 1000
        '
        'HrMin
        '
        Me.HrMin.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.HrMin.Font = New System.Drawing.Font("SF Aftershock Debris", 20.0!, System.Drawing.FontStyle.Regular)
        Me.HrMin.Location = New System.Drawing.Point(17, 49)
        Me.HrMin.Name = "HrMin"
        Me.HrMin.Size = New System.Drawing.Size(139, 29)
        Me.HrMin.Text = "00:00"
        Me.HrMin.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Sec
        '
        Me.Sec.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Sec.Font = New System.Drawing.Font("SF Aftershock Debris", 12.0!, System.Drawing.FontStyle.Regular)
        Me.Sec.Location = New System.Drawing.Point(146, 58)
        Me.Sec.Name = "Sec"
        Me.Sec.Size = New System.Drawing.Size(47, 20)
        Me.Sec.Text = ":00"
        Me.Sec.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TSBOX
        '
        Me.TSBOX.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TSBOX.Font = New System.Drawing.Font("SF Aftershock Debris", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TSBOX.Location = New System.Drawing.Point(190, 63)
        Me.TSBOX.Name = "TSBOX"
        Me.TSBOX.Size = New System.Drawing.Size(34, 15)
        Me.TSBOX.Text = ":00"
        Me.TSBOX.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'FormTimer
        '
        Me.FormTimer.Enabled = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ClrBox1)
        Me.Panel1.Controls.Add(Me.LapTimeBox1)
        Me.Panel1.Controls.Add(Me.LapTimeButton1)
        Me.Panel1.Controls.Add(Me.ResetButton1)
        Me.Panel1.Controls.Add(Me.SSButton)
        Me.Panel1.Controls.Add(Me.dialogback1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 207)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(240, 87)
        '
        'ClrBox1
        '
        Me.ClrBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ClrBox1.Image = CType(resources.GetObject("ClrBox1.Image"), System.Drawing.Image)
        Me.ClrBox1.Location = New System.Drawing.Point(128, 11)
        Me.ClrBox1.Name = "ClrBox1"
        Me.ClrBox1.Size = New System.Drawing.Size(45, 30)
        Me.ClrBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'LapTimeBox1
        '
        Me.LapTimeBox1.BackColor = System.Drawing.Color.DarkGray
        Me.LapTimeBox1.DrawMode = mirabyte.Mobile.TouchControls.TouchListBox.DrawModes.Normal
        Me.LapTimeBox1.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold)
        Me.LapTimeBox1.HorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.LapTimeBox1.ItemBackgroundColor = System.Drawing.Color.LightGray
        Me.LapTimeBox1.ItemBackgroundColor2 = System.Drawing.Color.Gainsboro
        Me.LapTimeBox1.ItemBackgroundColorSelected = System.Drawing.Color.Firebrick
        Me.LapTimeBox1.ItemBackgroundImage = Nothing
        Me.LapTimeBox1.ItemBackgroundImage2 = Nothing
        Me.LapTimeBox1.ItemBackgroundImageSelected = Nothing
        Me.LapTimeBox1.ItemHeight = 50
        Me.LapTimeBox1.LicenseKey = "YOUR-LICENSE-KEY"
        Me.LapTimeBox1.Location = New System.Drawing.Point(17, 11)
        Me.LapTimeBox1.MoveThreshold = 15
        Me.LapTimeBox1.Name = "LapTimeBox1"
        Me.LapTimeBox1.SelectedIndex = -1
        Me.LapTimeBox1.ShowCategoryIcons = False
        Me.LapTimeBox1.ShowIcons = False
        Me.LapTimeBox1.ShowSubText = True
        Me.LapTimeBox1.Size = New System.Drawing.Size(91, 65)
        Me.LapTimeBox1.SpaceBetweenCategoryIconAndText = 0
        Me.LapTimeBox1.SpaceBetweenIconAndText = 0
        Me.LapTimeBox1.SpaceLeft = 0
        Me.LapTimeBox1.SpaceRight = 0
        Me.LapTimeBox1.SubTextColor = System.Drawing.Color.Black
        Me.LapTimeBox1.SubTextColorSelected = System.Drawing.Color.White
        Me.LapTimeBox1.SubTextFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.LapTimeBox1.TabIndex = 20
        Me.LapTimeBox1.Text = "LapTimeBox1"
        Me.LapTimeBox1.TextColor = System.Drawing.Color.Black
        Me.LapTimeBox1.TextColorSelected = System.Drawing.Color.White
        Me.LapTimeBox1.VerticalAlignment = System.Drawing.StringAlignment.Near
        '
        'LapTimeButton1
        '
        Me.LapTimeButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LapTimeButton1.Image = CType(resources.GetObject("LapTimeButton1.Image"), System.Drawing.Image)
        Me.LapTimeButton1.Location = New System.Drawing.Point(179, 46)
        Me.LapTimeButton1.Name = "LapTimeButton1"
        Me.LapTimeButton1.Size = New System.Drawing.Size(45, 30)
        Me.LapTimeButton1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'ResetButton1
        '
        Me.ResetButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ResetButton1.Image = CType(resources.GetObject("ResetButton1.Image"), System.Drawing.Image)
        Me.ResetButton1.Location = New System.Drawing.Point(128, 46)
        Me.ResetButton1.Name = "ResetButton1"
        Me.ResetButton1.Size = New System.Drawing.Size(45, 30)
        Me.ResetButton1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'SSButton
        '
        Me.SSButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SSButton.Image = CType(resources.GetObject("SSButton.Image"), System.Drawing.Image)
        Me.SSButton.Location = New System.Drawing.Point(179, 11)
        Me.SSButton.Name = "SSButton"
        Me.SSButton.Size = New System.Drawing.Size(45, 30)
        Me.SSButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'dialogback1
        '
        Me.dialogback1.Location = New System.Drawing.Point(39, 4)
        Me.dialogback1.Name = "dialogback1"
        Me.dialogback1.Size = New System.Drawing.Size(34, 50)
        '
        'LapLabel1
        '
        Me.LapLabel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LapLabel1.Font = New System.Drawing.Font("SF Aftershock Debris Condensed", 8.0!, System.Drawing.FontStyle.Regular)
        Me.LapLabel1.Location = New System.Drawing.Point(190, 49)
        Me.LapLabel1.Name = "LapLabel1"
        Me.LapLabel1.Size = New System.Drawing.Size(34, 15)
        Me.LapLabel1.Text = "LAP"
        Me.LapLabel1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TotLabel1
        '
        Me.TotLabel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TotLabel1.Font = New System.Drawing.Font("SF Aftershock Debris Condensed", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TotLabel1.Location = New System.Drawing.Point(141, 89)
        Me.TotLabel1.Name = "TotLabel1"
        Me.TotLabel1.Size = New System.Drawing.Size(34, 10)
        Me.TotLabel1.Text = "TOTAL"
        Me.TotLabel1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TotHrMin
        '
        Me.TotHrMin.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TotHrMin.Font = New System.Drawing.Font("SF Aftershock Debris Condensed", 20.0!, System.Drawing.FontStyle.Regular)
        Me.TotHrMin.Location = New System.Drawing.Point(59, 89)
        Me.TotHrMin.Name = "TotHrMin"
        Me.TotHrMin.Size = New System.Drawing.Size(76, 29)
        Me.TotHrMin.Text = "00:00"
        Me.TotHrMin.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TotSec
        '
        Me.TotSec.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TotSec.Font = New System.Drawing.Font("SF Aftershock Debris Condensed", 12.0!, System.Drawing.FontStyle.Regular)
        Me.TotSec.Location = New System.Drawing.Point(130, 98)
        Me.TotSec.Name = "TotSec"
        Me.TotSec.Size = New System.Drawing.Size(31, 20)
        Me.TotSec.Text = ":00"
        Me.TotSec.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TotTS
        '
        Me.TotTS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TotTS.Font = New System.Drawing.Font("SF Aftershock Debris Condensed", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TotTS.Location = New System.Drawing.Point(157, 103)
        Me.TotTS.Name = "TotTS"
        Me.TotTS.Size = New System.Drawing.Size(24, 15)
        Me.TotTS.Text = ":00"
        '
        'Stopwatch2
        '
        Me.Stopwatch2.Interval = 10
        '
        'Stopwatch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 294)
        Me.Controls.Add(Me.TotTS)
        Me.Controls.Add(Me.TotSec)
        Me.Controls.Add(Me.TotHrMin)
        Me.Controls.Add(Me.TotLabel1)
        Me.Controls.Add(Me.TSBOX)
        Me.Controls.Add(Me.Sec)
        Me.Controls.Add(Me.LapLabel1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.HrMin)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Menu = Me.mainMenu1
        Me.Name = "Stopwatch"
        Me.Text = "Stopwatch"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Stopwatch1 As System.Windows.Forms.Timer
    Friend WithEvents HrMin As System.Windows.Forms.Label
    Friend WithEvents Sec As System.Windows.Forms.Label
    Friend WithEvents TSBOX As System.Windows.Forms.Label
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents FormTimer As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LapTimeBox1 As mirabyte.Mobile.TouchControls.TouchListBox
    Friend WithEvents LapTimeButton1 As System.Windows.Forms.PictureBox
    Friend WithEvents ResetButton1 As System.Windows.Forms.PictureBox
    Friend WithEvents SSButton As System.Windows.Forms.PictureBox
    Friend WithEvents dialogback1 As System.Windows.Forms.PictureBox
    Friend WithEvents ClrBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LapLabel1 As System.Windows.Forms.Label
    Friend WithEvents TotLabel1 As System.Windows.Forms.Label
    Friend WithEvents TotHrMin As System.Windows.Forms.Label
    Friend WithEvents TotSec As System.Windows.Forms.Label
    Friend WithEvents TotTS As System.Windows.Forms.Label
    Friend WithEvents Stopwatch2 As System.Windows.Forms.Timer


End Class
