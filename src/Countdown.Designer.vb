<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Countdown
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Countdown))
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.Countdowntimer1 = New System.Windows.Forms.Timer
        Me.CPanel1 = New System.Windows.Forms.Panel
        Me.SecondsBox1 = New mirabyte.Mobile.TouchControls.TouchListBox
        Me.MinutesBox1 = New mirabyte.Mobile.TouchControls.TouchListBox
        Me.HoursBox1 = New mirabyte.Mobile.TouchControls.TouchListBox
        Me.CResetButton1 = New System.Windows.Forms.PictureBox
        Me.CSSButton = New System.Windows.Forms.PictureBox
        Me.dialogback1 = New System.Windows.Forms.PictureBox
        Me.CTSBOX = New System.Windows.Forms.Label
        Me.CSecondsBox = New System.Windows.Forms.Label
        Me.CHourBox = New System.Windows.Forms.Label
        Me.CMinBox = New System.Windows.Forms.Label
        Me.CFormTimer1 = New System.Windows.Forms.Timer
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
        Me.DIATimer2 = New System.Windows.Forms.Timer
        Me.CPanel1.SuspendLayout()
        Me.DIPANEL.SuspendLayout()
        Me.DIACONTENTPanel.SuspendLayout()
        Me.AlertButtonPanel.SuspendLayout()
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
        'Countdowntimer1
        '
        '
        'CPanel1
        '
        Me.CPanel1.Controls.Add(Me.SecondsBox1)
        Me.CPanel1.Controls.Add(Me.MinutesBox1)
        Me.CPanel1.Controls.Add(Me.HoursBox1)
        Me.CPanel1.Controls.Add(Me.CResetButton1)
        Me.CPanel1.Controls.Add(Me.CSSButton)
        Me.CPanel1.Controls.Add(Me.dialogback1)
        Me.CPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CPanel1.Location = New System.Drawing.Point(0, 207)
        Me.CPanel1.Name = "CPanel1"
        Me.CPanel1.Size = New System.Drawing.Size(240, 87)
        '
        'SecondsBox1
        '
        Me.SecondsBox1.BackColor = System.Drawing.Color.DarkGray
        Me.SecondsBox1.DrawMode = mirabyte.Mobile.TouchControls.TouchListBox.DrawModes.Normal
        Me.SecondsBox1.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.SecondsBox1.HorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.SecondsBox1.ItemBackgroundColor = System.Drawing.Color.LightGray
        Me.SecondsBox1.ItemBackgroundColor2 = System.Drawing.Color.Gainsboro
        Me.SecondsBox1.ItemBackgroundColorSelected = System.Drawing.Color.Firebrick
        Me.SecondsBox1.ItemBackgroundImage = Nothing
        Me.SecondsBox1.ItemBackgroundImage2 = Nothing
        Me.SecondsBox1.ItemBackgroundImageSelected = Nothing
        Me.SecondsBox1.ItemHeight = 40
        Me.SecondsBox1.LicenseKey = "YOUR-LICENSE-KEY"
        Me.SecondsBox1.Location = New System.Drawing.Point(115, 11)
        Me.SecondsBox1.MoveThreshold = 15
        Me.SecondsBox1.Name = "SecondsBox1"
        Me.SecondsBox1.SelectedIndex = -1
        Me.SecondsBox1.ShowCategoryIcons = False
        Me.SecondsBox1.ShowIcons = False
        Me.SecondsBox1.ShowSubText = False
        Me.SecondsBox1.Size = New System.Drawing.Size(43, 65)
        Me.SecondsBox1.SpaceBetweenCategoryIconAndText = 0
        Me.SecondsBox1.SpaceBetweenIconAndText = 0
        Me.SecondsBox1.SpaceLeft = 0
        Me.SecondsBox1.SpaceRight = 0
        Me.SecondsBox1.SubTextColor = System.Drawing.Color.Black
        Me.SecondsBox1.SubTextColorSelected = System.Drawing.Color.White
        Me.SecondsBox1.SubTextFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.SecondsBox1.TabIndex = 25
        Me.SecondsBox1.Text = "TouchListBox2"
        Me.SecondsBox1.TextColor = System.Drawing.Color.Black
        Me.SecondsBox1.TextColorSelected = System.Drawing.Color.White
        Me.SecondsBox1.VerticalAlignment = System.Drawing.StringAlignment.Center
        '
        'MinutesBox1
        '
        Me.MinutesBox1.BackColor = System.Drawing.Color.DarkGray
        Me.MinutesBox1.DrawMode = mirabyte.Mobile.TouchControls.TouchListBox.DrawModes.Normal
        Me.MinutesBox1.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.MinutesBox1.HorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.MinutesBox1.ItemBackgroundColor = System.Drawing.Color.LightGray
        Me.MinutesBox1.ItemBackgroundColor2 = System.Drawing.Color.Gainsboro
        Me.MinutesBox1.ItemBackgroundColorSelected = System.Drawing.Color.Firebrick
        Me.MinutesBox1.ItemBackgroundImage = Nothing
        Me.MinutesBox1.ItemBackgroundImage2 = Nothing
        Me.MinutesBox1.ItemBackgroundImageSelected = Nothing
        Me.MinutesBox1.ItemHeight = 40
        Me.MinutesBox1.LicenseKey = "YOUR-LICENSE-KEY"
        Me.MinutesBox1.Location = New System.Drawing.Point(66, 11)
        Me.MinutesBox1.MoveThreshold = 15
        Me.MinutesBox1.Name = "MinutesBox1"
        Me.MinutesBox1.SelectedIndex = -1
        Me.MinutesBox1.ShowCategoryIcons = False
        Me.MinutesBox1.ShowIcons = False
        Me.MinutesBox1.ShowSubText = False
        Me.MinutesBox1.Size = New System.Drawing.Size(43, 65)
        Me.MinutesBox1.SpaceBetweenCategoryIconAndText = 0
        Me.MinutesBox1.SpaceBetweenIconAndText = 0
        Me.MinutesBox1.SpaceLeft = 0
        Me.MinutesBox1.SpaceRight = 0
        Me.MinutesBox1.SubTextColor = System.Drawing.Color.Black
        Me.MinutesBox1.SubTextColorSelected = System.Drawing.Color.White
        Me.MinutesBox1.SubTextFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.MinutesBox1.TabIndex = 24
        Me.MinutesBox1.Text = "TouchListBox1"
        Me.MinutesBox1.TextColor = System.Drawing.Color.Black
        Me.MinutesBox1.TextColorSelected = System.Drawing.Color.White
        Me.MinutesBox1.VerticalAlignment = System.Drawing.StringAlignment.Center
        '
        'HoursBox1
        '
        Me.HoursBox1.BackColor = System.Drawing.Color.DarkGray
        Me.HoursBox1.DrawMode = mirabyte.Mobile.TouchControls.TouchListBox.DrawModes.Normal
        Me.HoursBox1.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.HoursBox1.HorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.HoursBox1.ItemBackgroundColor = System.Drawing.Color.LightGray
        Me.HoursBox1.ItemBackgroundColor2 = System.Drawing.Color.Gainsboro
        Me.HoursBox1.ItemBackgroundColorSelected = System.Drawing.Color.Firebrick
        Me.HoursBox1.ItemBackgroundImage = Nothing
        Me.HoursBox1.ItemBackgroundImage2 = Nothing
        Me.HoursBox1.ItemBackgroundImageSelected = Nothing
        Me.HoursBox1.ItemHeight = 40
        Me.HoursBox1.LicenseKey = "YOUR-LICENSE-KEY"
        Me.HoursBox1.Location = New System.Drawing.Point(17, 11)
        Me.HoursBox1.MoveThreshold = 15
        Me.HoursBox1.Name = "HoursBox1"
        Me.HoursBox1.SelectedIndex = -1
        Me.HoursBox1.ShowCategoryIcons = False
        Me.HoursBox1.ShowIcons = False
        Me.HoursBox1.ShowSubText = False
        Me.HoursBox1.Size = New System.Drawing.Size(43, 65)
        Me.HoursBox1.SpaceBetweenCategoryIconAndText = 0
        Me.HoursBox1.SpaceBetweenIconAndText = 0
        Me.HoursBox1.SpaceLeft = 0
        Me.HoursBox1.SpaceRight = 0
        Me.HoursBox1.SubTextColor = System.Drawing.Color.Black
        Me.HoursBox1.SubTextColorSelected = System.Drawing.Color.White
        Me.HoursBox1.SubTextFont = New System.Drawing.Font("Tahoma", 20.0!, System.Drawing.FontStyle.Regular)
        Me.HoursBox1.TabIndex = 20
        Me.HoursBox1.Text = "LapTimeBox1"
        Me.HoursBox1.TextColor = System.Drawing.Color.Black
        Me.HoursBox1.TextColorSelected = System.Drawing.Color.White
        Me.HoursBox1.VerticalAlignment = System.Drawing.StringAlignment.Center
        '
        'CResetButton1
        '
        Me.CResetButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CResetButton1.Image = CType(resources.GetObject("CResetButton1.Image"), System.Drawing.Image)
        Me.CResetButton1.Location = New System.Drawing.Point(179, 47)
        Me.CResetButton1.Name = "CResetButton1"
        Me.CResetButton1.Size = New System.Drawing.Size(45, 30)
        Me.CResetButton1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'CSSButton
        '
        Me.CSSButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CSSButton.Image = CType(resources.GetObject("CSSButton.Image"), System.Drawing.Image)
        Me.CSSButton.Location = New System.Drawing.Point(179, 11)
        Me.CSSButton.Name = "CSSButton"
        Me.CSSButton.Size = New System.Drawing.Size(45, 30)
        Me.CSSButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'dialogback1
        '
        Me.dialogback1.Location = New System.Drawing.Point(39, 4)
        Me.dialogback1.Name = "dialogback1"
        Me.dialogback1.Size = New System.Drawing.Size(34, 50)
        '
        'CTSBOX
        '
        Me.CTSBOX.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.CTSBOX.Font = New System.Drawing.Font("SF Aftershock Debris", 8.0!, System.Drawing.FontStyle.Regular)
        Me.CTSBOX.Location = New System.Drawing.Point(190, 63)
        Me.CTSBOX.Name = "CTSBOX"
        Me.CTSBOX.Size = New System.Drawing.Size(34, 15)
        Me.CTSBOX.Text = ":00"
        Me.CTSBOX.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CSecondsBox
        '
        Me.CSecondsBox.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.CSecondsBox.Font = New System.Drawing.Font("SF Aftershock Debris", 12.0!, System.Drawing.FontStyle.Regular)
        Me.CSecondsBox.Location = New System.Drawing.Point(146, 58)
        Me.CSecondsBox.Name = "CSecondsBox"
        Me.CSecondsBox.Size = New System.Drawing.Size(47, 20)
        Me.CSecondsBox.Text = ":00"
        Me.CSecondsBox.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CHourBox
        '
        Me.CHourBox.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.CHourBox.Font = New System.Drawing.Font("SF Aftershock Debris", 20.0!, System.Drawing.FontStyle.Regular)
        Me.CHourBox.Location = New System.Drawing.Point(17, 49)
        Me.CHourBox.Name = "CHourBox"
        Me.CHourBox.Size = New System.Drawing.Size(67, 29)
        Me.CHourBox.Text = "00"
        Me.CHourBox.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CMinBox
        '
        Me.CMinBox.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.CMinBox.Font = New System.Drawing.Font("SF Aftershock Debris", 20.0!, System.Drawing.FontStyle.Regular)
        Me.CMinBox.Location = New System.Drawing.Point(66, 49)
        Me.CMinBox.Name = "CMinBox"
        Me.CMinBox.Size = New System.Drawing.Size(92, 29)
        Me.CMinBox.Text = ":00"
        Me.CMinBox.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CFormTimer1
        '
        Me.CFormTimer1.Enabled = True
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
        Me.DIPANEL.Location = New System.Drawing.Point(36, 87)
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
        'DIATimer2
        '
        Me.DIATimer2.Interval = 500
        '
        'Countdown
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(240, 294)
        Me.Controls.Add(Me.DIPANEL)
        Me.Controls.Add(Me.CHourBox)
        Me.Controls.Add(Me.CSecondsBox)
        Me.Controls.Add(Me.CMinBox)
        Me.Controls.Add(Me.CTSBOX)
        Me.Controls.Add(Me.CPanel1)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Menu = Me.mainMenu1
        Me.Name = "Countdown"
        Me.Text = "Countdown"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.CPanel1.ResumeLayout(False)
        Me.DIPANEL.ResumeLayout(False)
        Me.DIACONTENTPanel.ResumeLayout(False)
        Me.AlertButtonPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents Countdowntimer1 As System.Windows.Forms.Timer
    Friend WithEvents CPanel1 As System.Windows.Forms.Panel
    Friend WithEvents HoursBox1 As mirabyte.Mobile.TouchControls.TouchListBox
    Friend WithEvents CResetButton1 As System.Windows.Forms.PictureBox
    Friend WithEvents CSSButton As System.Windows.Forms.PictureBox
    Friend WithEvents dialogback1 As System.Windows.Forms.PictureBox
    Friend WithEvents SecondsBox1 As mirabyte.Mobile.TouchControls.TouchListBox
    Friend WithEvents MinutesBox1 As mirabyte.Mobile.TouchControls.TouchListBox
    Friend WithEvents CTSBOX As System.Windows.Forms.Label
    Friend WithEvents CSecondsBox As System.Windows.Forms.Label
    Friend WithEvents CHourBox As System.Windows.Forms.Label
    Friend WithEvents CMinBox As System.Windows.Forms.Label
    Friend WithEvents CFormTimer1 As System.Windows.Forms.Timer
    Friend WithEvents DIPANEL As System.Windows.Forms.Panel
    Friend WithEvents DIACONTENTPanel As System.Windows.Forms.Panel
    Friend WithEvents DIATextLabel As System.Windows.Forms.Label
    Friend WithEvents DIALabel As System.Windows.Forms.Label
    Friend WithEvents AlertButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents DIASMALLTextLabel As System.Windows.Forms.Label
    Friend WithEvents DIAPanelButton1 As System.Windows.Forms.PictureBox
    Friend WithEvents DIAPanelButton2 As System.Windows.Forms.PictureBox
    Friend WithEvents DIPanelRightBorder As System.Windows.Forms.Panel
    Friend WithEvents DIPanelLeftBorder As System.Windows.Forms.Panel
    Friend WithEvents DIPanelBottomBorder As System.Windows.Forms.Panel
    Friend WithEvents DIPanelTopBorder As System.Windows.Forms.Panel
    Friend WithEvents DIATimer2 As System.Windows.Forms.Timer
End Class
