<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NewSettings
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TitlePanel = New System.Windows.Forms.Panel
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.ButtonPanel = New System.Windows.Forms.Panel
        Me.Button6 = New System.Windows.Forms.PictureBox
        Me.Button5 = New System.Windows.Forms.PictureBox
        Me.Button3 = New System.Windows.Forms.PictureBox
        Me.Button2 = New System.Windows.Forms.PictureBox
        Me.Button4 = New System.Windows.Forms.PictureBox
        Me.Button1 = New System.Windows.Forms.PictureBox
        Me.ContentPanel = New System.Windows.Forms.Panel
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.P10L2 = New System.Windows.Forms.Label
        Me.P10L1 = New System.Windows.Forms.Label
        Me.Panel10Image = New System.Windows.Forms.PictureBox
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.P9L2 = New System.Windows.Forms.Label
        Me.P9L1 = New System.Windows.Forms.Label
        Me.Panel9Image = New System.Windows.Forms.PictureBox
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.P8L2 = New System.Windows.Forms.Label
        Me.P8L1 = New System.Windows.Forms.Label
        Me.Panel8Image = New System.Windows.Forms.PictureBox
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.P7L2 = New System.Windows.Forms.Label
        Me.P7L1 = New System.Windows.Forms.Label
        Me.Panel7Image = New System.Windows.Forms.PictureBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.P6L2 = New System.Windows.Forms.Label
        Me.P6L1 = New System.Windows.Forms.Label
        Me.Panel6Image = New System.Windows.Forms.PictureBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.P5L2 = New System.Windows.Forms.Label
        Me.P5L1 = New System.Windows.Forms.Label
        Me.Panel5Image = New System.Windows.Forms.PictureBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.P4L2 = New System.Windows.Forms.Label
        Me.P4L1 = New System.Windows.Forms.Label
        Me.Panel4Image = New System.Windows.Forms.PictureBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.P3L2 = New System.Windows.Forms.Label
        Me.P3L1 = New System.Windows.Forms.Label
        Me.Panel3Image = New System.Windows.Forms.PictureBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.P2L2 = New System.Windows.Forms.Label
        Me.P2L1 = New System.Windows.Forms.Label
        Me.Panel2Image = New System.Windows.Forms.PictureBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.P1L2 = New System.Windows.Forms.Label
        Me.P1L1 = New System.Windows.Forms.Label
        Me.Panel1Image = New System.Windows.Forms.PictureBox
        Me.SetAlarmPanel = New System.Windows.Forms.Panel
        Me.DIACONTENTPanel = New System.Windows.Forms.Panel
        Me.TouchListBox2 = New mirabyte.Mobile.TouchControls.TouchListBox
        Me.TouchListBox1 = New mirabyte.Mobile.TouchControls.TouchListBox
        Me.TouchListBox3 = New mirabyte.Mobile.TouchControls.TouchListBox
        Me.alarmpanelback = New System.Windows.Forms.PictureBox
        Me.DIALabel = New System.Windows.Forms.Label
        Me.AlertButtonPanel = New System.Windows.Forms.Panel
        Me.NAMEBOX = New System.Windows.Forms.TextBox
        Me.OKBox1 = New System.Windows.Forms.PictureBox
        Me.DIPanelRightBorder = New System.Windows.Forms.Panel
        Me.DIPanelLeftBorder = New System.Windows.Forms.Panel
        Me.DIPanelBottomBorder = New System.Windows.Forms.Panel
        Me.DIPanelTopBorder = New System.Windows.Forms.Panel
        Me.SFormTimer1 = New System.Windows.Forms.Timer
        Me.TitlePanel.SuspendLayout()
        Me.ButtonPanel.SuspendLayout()
        Me.ContentPanel.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SetAlarmPanel.SuspendLayout()
        Me.DIACONTENTPanel.SuspendLayout()
        Me.AlertButtonPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'TitlePanel
        '
        Me.TitlePanel.BackColor = System.Drawing.Color.Gray
        Me.TitlePanel.Controls.Add(Me.TitleLabel)
        Me.TitlePanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TitlePanel.Location = New System.Drawing.Point(0, 0)
        Me.TitlePanel.Name = "TitlePanel"
        Me.TitlePanel.Size = New System.Drawing.Size(240, 40)
        '
        'TitleLabel
        '
        Me.TitleLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TitleLabel.Font = New System.Drawing.Font("SF Aftershock Debris", 14.0!, System.Drawing.FontStyle.Regular)
        Me.TitleLabel.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.TitleLabel.Location = New System.Drawing.Point(44, 12)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(153, 20)
        Me.TitleLabel.Text = "Settings"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ButtonPanel
        '
        Me.ButtonPanel.BackColor = System.Drawing.Color.Gray
        Me.ButtonPanel.Controls.Add(Me.Button6)
        Me.ButtonPanel.Controls.Add(Me.Button5)
        Me.ButtonPanel.Controls.Add(Me.Button3)
        Me.ButtonPanel.Controls.Add(Me.Button2)
        Me.ButtonPanel.Controls.Add(Me.Button4)
        Me.ButtonPanel.Controls.Add(Me.Button1)
        Me.ButtonPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonPanel.Location = New System.Drawing.Point(0, 260)
        Me.ButtonPanel.Name = "ButtonPanel"
        Me.ButtonPanel.Size = New System.Drawing.Size(240, 60)
        '
        'Button6
        '
        Me.Button6.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button6.Location = New System.Drawing.Point(72, 0)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(48, 60)
        Me.Button6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Button6.Visible = False
        '
        'Button5
        '
        Me.Button5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button5.Location = New System.Drawing.Point(120, 0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(48, 60)
        Me.Button5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Button5.Visible = False
        '
        'Button3
        '
        Me.Button3.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button3.Location = New System.Drawing.Point(120, 0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(60, 60)
        Me.Button3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Button2
        '
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button2.Location = New System.Drawing.Point(60, 0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(60, 60)
        Me.Button2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Button4
        '
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button4.Location = New System.Drawing.Point(180, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(60, 60)
        Me.Button4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Button1
        '
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button1.Location = New System.Drawing.Point(0, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(60, 60)
        Me.Button1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'ContentPanel
        '
        Me.ContentPanel.AutoScroll = True
        Me.ContentPanel.Controls.Add(Me.Panel10)
        Me.ContentPanel.Controls.Add(Me.Panel9)
        Me.ContentPanel.Controls.Add(Me.Panel8)
        Me.ContentPanel.Controls.Add(Me.Panel7)
        Me.ContentPanel.Controls.Add(Me.Panel6)
        Me.ContentPanel.Controls.Add(Me.Panel5)
        Me.ContentPanel.Controls.Add(Me.Panel4)
        Me.ContentPanel.Controls.Add(Me.Panel3)
        Me.ContentPanel.Controls.Add(Me.Panel2)
        Me.ContentPanel.Controls.Add(Me.Panel1)
        Me.ContentPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContentPanel.Location = New System.Drawing.Point(0, 40)
        Me.ContentPanel.Name = "ContentPanel"
        Me.ContentPanel.Size = New System.Drawing.Size(240, 220)
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.LightGray
        Me.Panel10.Controls.Add(Me.P10L2)
        Me.Panel10.Controls.Add(Me.P10L1)
        Me.Panel10.Controls.Add(Me.Panel10Image)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(0, 405)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(227, 45)
        Me.Panel10.Visible = False
        '
        'P10L2
        '
        Me.P10L2.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.P10L2.Location = New System.Drawing.Point(15, 24)
        Me.P10L2.Name = "P10L2"
        Me.P10L2.Size = New System.Drawing.Size(115, 12)
        Me.P10L2.Text = "P10L2"
        '
        'P10L1
        '
        Me.P10L1.Location = New System.Drawing.Point(15, 10)
        Me.P10L1.Name = "P10L1"
        Me.P10L1.Size = New System.Drawing.Size(115, 16)
        Me.P10L1.Text = "P10L1"
        '
        'Panel10Image
        '
        Me.Panel10Image.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel10Image.Location = New System.Drawing.Point(169, 7)
        Me.Panel10Image.Name = "Panel10Image"
        Me.Panel10Image.Size = New System.Drawing.Size(45, 30)
        Me.Panel10Image.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel9.Controls.Add(Me.P9L2)
        Me.Panel9.Controls.Add(Me.P9L1)
        Me.Panel9.Controls.Add(Me.Panel9Image)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.Location = New System.Drawing.Point(0, 360)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(227, 45)
        Me.Panel9.Visible = False
        '
        'P9L2
        '
        Me.P9L2.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.P9L2.Location = New System.Drawing.Point(15, 24)
        Me.P9L2.Name = "P9L2"
        Me.P9L2.Size = New System.Drawing.Size(115, 12)
        Me.P9L2.Text = "P9L2"
        '
        'P9L1
        '
        Me.P9L1.Location = New System.Drawing.Point(15, 10)
        Me.P9L1.Name = "P9L1"
        Me.P9L1.Size = New System.Drawing.Size(115, 16)
        Me.P9L1.Text = "P9L1"
        '
        'Panel9Image
        '
        Me.Panel9Image.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel9Image.Location = New System.Drawing.Point(169, 7)
        Me.Panel9Image.Name = "Panel9Image"
        Me.Panel9Image.Size = New System.Drawing.Size(45, 30)
        Me.Panel9Image.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.LightGray
        Me.Panel8.Controls.Add(Me.P8L2)
        Me.Panel8.Controls.Add(Me.P8L1)
        Me.Panel8.Controls.Add(Me.Panel8Image)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(0, 315)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(227, 45)
        Me.Panel8.Visible = False
        '
        'P8L2
        '
        Me.P8L2.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.P8L2.Location = New System.Drawing.Point(15, 24)
        Me.P8L2.Name = "P8L2"
        Me.P8L2.Size = New System.Drawing.Size(115, 12)
        Me.P8L2.Text = "P8L2"
        '
        'P8L1
        '
        Me.P8L1.Location = New System.Drawing.Point(15, 10)
        Me.P8L1.Name = "P8L1"
        Me.P8L1.Size = New System.Drawing.Size(115, 16)
        Me.P8L1.Text = "P8L1"
        '
        'Panel8Image
        '
        Me.Panel8Image.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel8Image.Location = New System.Drawing.Point(169, 7)
        Me.Panel8Image.Name = "Panel8Image"
        Me.Panel8Image.Size = New System.Drawing.Size(45, 30)
        Me.Panel8Image.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel7.Controls.Add(Me.P7L2)
        Me.Panel7.Controls.Add(Me.P7L1)
        Me.Panel7.Controls.Add(Me.Panel7Image)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(0, 270)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(227, 45)
        Me.Panel7.Visible = False
        '
        'P7L2
        '
        Me.P7L2.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.P7L2.Location = New System.Drawing.Point(15, 24)
        Me.P7L2.Name = "P7L2"
        Me.P7L2.Size = New System.Drawing.Size(115, 12)
        Me.P7L2.Text = "P7L2"
        '
        'P7L1
        '
        Me.P7L1.Location = New System.Drawing.Point(15, 10)
        Me.P7L1.Name = "P7L1"
        Me.P7L1.Size = New System.Drawing.Size(115, 16)
        Me.P7L1.Text = "P7L1"
        '
        'Panel7Image
        '
        Me.Panel7Image.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel7Image.Location = New System.Drawing.Point(169, 7)
        Me.Panel7Image.Name = "Panel7Image"
        Me.Panel7Image.Size = New System.Drawing.Size(45, 30)
        Me.Panel7Image.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.LightGray
        Me.Panel6.Controls.Add(Me.P6L2)
        Me.Panel6.Controls.Add(Me.P6L1)
        Me.Panel6.Controls.Add(Me.Panel6Image)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 225)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(227, 45)
        Me.Panel6.Visible = False
        '
        'P6L2
        '
        Me.P6L2.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.P6L2.Location = New System.Drawing.Point(15, 24)
        Me.P6L2.Name = "P6L2"
        Me.P6L2.Size = New System.Drawing.Size(115, 12)
        Me.P6L2.Text = "P6L2"
        '
        'P6L1
        '
        Me.P6L1.Location = New System.Drawing.Point(15, 10)
        Me.P6L1.Name = "P6L1"
        Me.P6L1.Size = New System.Drawing.Size(115, 16)
        Me.P6L1.Text = "P6L1"
        '
        'Panel6Image
        '
        Me.Panel6Image.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel6Image.Location = New System.Drawing.Point(169, 7)
        Me.Panel6Image.Name = "Panel6Image"
        Me.Panel6Image.Size = New System.Drawing.Size(45, 30)
        Me.Panel6Image.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel5.Controls.Add(Me.P5L2)
        Me.Panel5.Controls.Add(Me.P5L1)
        Me.Panel5.Controls.Add(Me.Panel5Image)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 180)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(227, 45)
        Me.Panel5.Visible = False
        '
        'P5L2
        '
        Me.P5L2.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.P5L2.Location = New System.Drawing.Point(15, 24)
        Me.P5L2.Name = "P5L2"
        Me.P5L2.Size = New System.Drawing.Size(115, 12)
        Me.P5L2.Text = "P5L2"
        '
        'P5L1
        '
        Me.P5L1.Location = New System.Drawing.Point(15, 10)
        Me.P5L1.Name = "P5L1"
        Me.P5L1.Size = New System.Drawing.Size(115, 16)
        Me.P5L1.Text = "P5L1"
        '
        'Panel5Image
        '
        Me.Panel5Image.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel5Image.Location = New System.Drawing.Point(169, 7)
        Me.Panel5Image.Name = "Panel5Image"
        Me.Panel5Image.Size = New System.Drawing.Size(45, 30)
        Me.Panel5Image.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.LightGray
        Me.Panel4.Controls.Add(Me.P4L2)
        Me.Panel4.Controls.Add(Me.P4L1)
        Me.Panel4.Controls.Add(Me.Panel4Image)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 135)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(227, 45)
        Me.Panel4.Visible = False
        '
        'P4L2
        '
        Me.P4L2.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.P4L2.Location = New System.Drawing.Point(15, 24)
        Me.P4L2.Name = "P4L2"
        Me.P4L2.Size = New System.Drawing.Size(115, 12)
        Me.P4L2.Text = "P4L2"
        '
        'P4L1
        '
        Me.P4L1.Location = New System.Drawing.Point(15, 10)
        Me.P4L1.Name = "P4L1"
        Me.P4L1.Size = New System.Drawing.Size(115, 16)
        Me.P4L1.Text = "P4L1"
        '
        'Panel4Image
        '
        Me.Panel4Image.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4Image.Location = New System.Drawing.Point(169, 7)
        Me.Panel4Image.Name = "Panel4Image"
        Me.Panel4Image.Size = New System.Drawing.Size(45, 30)
        Me.Panel4Image.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel3.Controls.Add(Me.P3L2)
        Me.Panel3.Controls.Add(Me.P3L1)
        Me.Panel3.Controls.Add(Me.Panel3Image)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 90)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(227, 45)
        Me.Panel3.Visible = False
        '
        'P3L2
        '
        Me.P3L2.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.P3L2.Location = New System.Drawing.Point(15, 24)
        Me.P3L2.Name = "P3L2"
        Me.P3L2.Size = New System.Drawing.Size(115, 12)
        Me.P3L2.Text = "P3L2"
        '
        'P3L1
        '
        Me.P3L1.Location = New System.Drawing.Point(15, 10)
        Me.P3L1.Name = "P3L1"
        Me.P3L1.Size = New System.Drawing.Size(115, 16)
        Me.P3L1.Text = "P3L1"
        '
        'Panel3Image
        '
        Me.Panel3Image.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3Image.Location = New System.Drawing.Point(169, 7)
        Me.Panel3Image.Name = "Panel3Image"
        Me.Panel3Image.Size = New System.Drawing.Size(45, 30)
        Me.Panel3Image.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightGray
        Me.Panel2.Controls.Add(Me.P2L2)
        Me.Panel2.Controls.Add(Me.P2L1)
        Me.Panel2.Controls.Add(Me.Panel2Image)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 45)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(227, 45)
        Me.Panel2.Visible = False
        '
        'P2L2
        '
        Me.P2L2.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.P2L2.Location = New System.Drawing.Point(15, 24)
        Me.P2L2.Name = "P2L2"
        Me.P2L2.Size = New System.Drawing.Size(115, 12)
        Me.P2L2.Text = "P2L2"
        '
        'P2L1
        '
        Me.P2L1.Location = New System.Drawing.Point(15, 10)
        Me.P2L1.Name = "P2L1"
        Me.P2L1.Size = New System.Drawing.Size(115, 16)
        Me.P2L1.Text = "P2L1"
        '
        'Panel2Image
        '
        Me.Panel2Image.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2Image.Location = New System.Drawing.Point(169, 7)
        Me.Panel2Image.Name = "Panel2Image"
        Me.Panel2Image.Size = New System.Drawing.Size(45, 30)
        Me.Panel2Image.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.Controls.Add(Me.P1L2)
        Me.Panel1.Controls.Add(Me.P1L1)
        Me.Panel1.Controls.Add(Me.Panel1Image)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(227, 45)
        Me.Panel1.Visible = False
        '
        'P1L2
        '
        Me.P1L2.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.P1L2.Location = New System.Drawing.Point(15, 24)
        Me.P1L2.Name = "P1L2"
        Me.P1L2.Size = New System.Drawing.Size(115, 12)
        Me.P1L2.Text = "P1L2"
        '
        'P1L1
        '
        Me.P1L1.Location = New System.Drawing.Point(15, 10)
        Me.P1L1.Name = "P1L1"
        Me.P1L1.Size = New System.Drawing.Size(115, 16)
        Me.P1L1.Text = "P1L1"
        '
        'Panel1Image
        '
        Me.Panel1Image.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1Image.Location = New System.Drawing.Point(169, 7)
        Me.Panel1Image.Name = "Panel1Image"
        Me.Panel1Image.Size = New System.Drawing.Size(45, 30)
        Me.Panel1Image.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'SetAlarmPanel
        '
        Me.SetAlarmPanel.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.SetAlarmPanel.BackColor = System.Drawing.Color.Red
        Me.SetAlarmPanel.Controls.Add(Me.DIACONTENTPanel)
        Me.SetAlarmPanel.Controls.Add(Me.DIALabel)
        Me.SetAlarmPanel.Controls.Add(Me.AlertButtonPanel)
        Me.SetAlarmPanel.Controls.Add(Me.DIPanelRightBorder)
        Me.SetAlarmPanel.Controls.Add(Me.DIPanelLeftBorder)
        Me.SetAlarmPanel.Controls.Add(Me.DIPanelBottomBorder)
        Me.SetAlarmPanel.Controls.Add(Me.DIPanelTopBorder)
        Me.SetAlarmPanel.Location = New System.Drawing.Point(36, 29)
        Me.SetAlarmPanel.Name = "SetAlarmPanel"
        Me.SetAlarmPanel.Size = New System.Drawing.Size(169, 182)
        Me.SetAlarmPanel.Visible = False
        '
        'DIACONTENTPanel
        '
        Me.DIACONTENTPanel.BackColor = System.Drawing.Color.Silver
        Me.DIACONTENTPanel.Controls.Add(Me.TouchListBox1)
        Me.DIACONTENTPanel.Controls.Add(Me.TouchListBox2)
        Me.DIACONTENTPanel.Controls.Add(Me.TouchListBox3)
        Me.DIACONTENTPanel.Controls.Add(Me.alarmpanelback)
        Me.DIACONTENTPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DIACONTENTPanel.Location = New System.Drawing.Point(4, 25)
        Me.DIACONTENTPanel.Name = "DIACONTENTPanel"
        Me.DIACONTENTPanel.Size = New System.Drawing.Size(161, 118)
        '
        'TouchListBox2
        '
        Me.TouchListBox2.DrawMode = mirabyte.Mobile.TouchControls.TouchListBox.DrawModes.Text
        Me.TouchListBox2.Font = New System.Drawing.Font("Tahoma", 20.0!, System.Drawing.FontStyle.Regular)
        Me.TouchListBox2.HorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.TouchListBox2.ItemBackgroundColor = System.Drawing.Color.LightGray
        Me.TouchListBox2.ItemBackgroundColor2 = System.Drawing.Color.Silver
        Me.TouchListBox2.ItemBackgroundColorSelected = System.Drawing.Color.DarkGray
        Me.TouchListBox2.ItemBackgroundImage = Nothing
        Me.TouchListBox2.ItemBackgroundImage2 = Nothing
        Me.TouchListBox2.ItemBackgroundImageSelected = Nothing
        Me.TouchListBox2.ItemHeight = 55
        Me.TouchListBox2.LicenseKey = "YOUR-LICENSE-KEY"
        Me.TouchListBox2.Location = New System.Drawing.Point(85, 3)
        Me.TouchListBox2.MoveThreshold = 15
        Me.TouchListBox2.Name = "TouchListBox2"
        Me.TouchListBox2.SelectedIndex = -1
        Me.TouchListBox2.ShowCategoryIcons = False
        Me.TouchListBox2.ShowIcons = False
        Me.TouchListBox2.ShowSubText = False
        Me.TouchListBox2.Size = New System.Drawing.Size(70, 112)
        Me.TouchListBox2.SpaceBetweenCategoryIconAndText = 0
        Me.TouchListBox2.SpaceBetweenIconAndText = 0
        Me.TouchListBox2.SpaceLeft = 0
        Me.TouchListBox2.SpaceRight = 0
        Me.TouchListBox2.SubTextColor = System.Drawing.Color.Gray
        Me.TouchListBox2.SubTextColorSelected = System.Drawing.Color.White
        Me.TouchListBox2.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TouchListBox2.TabIndex = 17
        Me.TouchListBox2.Text = "TouchListBox2"
        Me.TouchListBox2.TextColor = System.Drawing.Color.Black
        Me.TouchListBox2.TextColorSelected = System.Drawing.Color.White
        Me.TouchListBox2.VerticalAlignment = System.Drawing.StringAlignment.Center
        '
        'TouchListBox1
        '
        Me.TouchListBox1.DrawMode = mirabyte.Mobile.TouchControls.TouchListBox.DrawModes.Text
        Me.TouchListBox1.Font = New System.Drawing.Font("Tahoma", 20.0!, System.Drawing.FontStyle.Regular)
        Me.TouchListBox1.HorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.TouchListBox1.ItemBackgroundColor = System.Drawing.Color.LightGray
        Me.TouchListBox1.ItemBackgroundColor2 = System.Drawing.Color.Silver
        Me.TouchListBox1.ItemBackgroundColorSelected = System.Drawing.Color.DarkGray
        Me.TouchListBox1.ItemBackgroundImage = Nothing
        Me.TouchListBox1.ItemBackgroundImage2 = Nothing
        Me.TouchListBox1.ItemBackgroundImageSelected = Nothing
        Me.TouchListBox1.ItemHeight = 55
        Me.TouchListBox1.LicenseKey = "YOUR-LICENSE-KEY"
        Me.TouchListBox1.Location = New System.Drawing.Point(6, 3)
        Me.TouchListBox1.MoveThreshold = 15
        Me.TouchListBox1.Name = "TouchListBox1"
        Me.TouchListBox1.SelectedIndex = -1
        Me.TouchListBox1.ShowCategoryIcons = False
        Me.TouchListBox1.ShowIcons = False
        Me.TouchListBox1.ShowSubText = False
        Me.TouchListBox1.Size = New System.Drawing.Size(70, 112)
        Me.TouchListBox1.SpaceBetweenCategoryIconAndText = 0
        Me.TouchListBox1.SpaceBetweenIconAndText = 0
        Me.TouchListBox1.SpaceLeft = 0
        Me.TouchListBox1.SpaceRight = 0
        Me.TouchListBox1.SubTextColor = System.Drawing.Color.Gray
        Me.TouchListBox1.SubTextColorSelected = System.Drawing.Color.White
        Me.TouchListBox1.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TouchListBox1.TabIndex = 16
        Me.TouchListBox1.Text = "TouchListBox1"
        Me.TouchListBox1.TextColor = System.Drawing.Color.Black
        Me.TouchListBox1.TextColorSelected = System.Drawing.Color.White
        Me.TouchListBox1.VerticalAlignment = System.Drawing.StringAlignment.Center
        '
        'TouchListBox3
        '
        Me.TouchListBox3.DrawMode = mirabyte.Mobile.TouchControls.TouchListBox.DrawModes.Text
        Me.TouchListBox3.Font = New System.Drawing.Font("Tahoma", 20.0!, System.Drawing.FontStyle.Regular)
        Me.TouchListBox3.HorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.TouchListBox3.ItemBackgroundColor = System.Drawing.Color.LightGray
        Me.TouchListBox3.ItemBackgroundColor2 = System.Drawing.Color.Silver
        Me.TouchListBox3.ItemBackgroundColorSelected = System.Drawing.Color.DarkGray
        Me.TouchListBox3.ItemBackgroundImage = Nothing
        Me.TouchListBox3.ItemBackgroundImage2 = Nothing
        Me.TouchListBox3.ItemBackgroundImageSelected = Nothing
        Me.TouchListBox3.ItemHeight = 55
        Me.TouchListBox3.LicenseKey = "YOUR-LICENSE-KEY"
        Me.TouchListBox3.Location = New System.Drawing.Point(6, 0)
        Me.TouchListBox3.MoveThreshold = 15
        Me.TouchListBox3.Name = "TouchListBox3"
        Me.TouchListBox3.SelectedIndex = -1
        Me.TouchListBox3.ShowCategoryIcons = False
        Me.TouchListBox3.ShowIcons = False
        Me.TouchListBox3.ShowSubText = False
        Me.TouchListBox3.Size = New System.Drawing.Size(149, 112)
        Me.TouchListBox3.SpaceBetweenCategoryIconAndText = 0
        Me.TouchListBox3.SpaceBetweenIconAndText = 0
        Me.TouchListBox3.SpaceLeft = 0
        Me.TouchListBox3.SpaceRight = 0
        Me.TouchListBox3.SubTextColor = System.Drawing.Color.Gray
        Me.TouchListBox3.SubTextColorSelected = System.Drawing.Color.White
        Me.TouchListBox3.SubTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TouchListBox3.TabIndex = 19
        Me.TouchListBox3.Text = "TouchListBox3"
        Me.TouchListBox3.TextColor = System.Drawing.Color.Black
        Me.TouchListBox3.TextColorSelected = System.Drawing.Color.White
        Me.TouchListBox3.VerticalAlignment = System.Drawing.StringAlignment.Center
        '
        'alarmpanelback
        '
        Me.alarmpanelback.Location = New System.Drawing.Point(64, 13)
        Me.alarmpanelback.Name = "alarmpanelback"
        Me.alarmpanelback.Size = New System.Drawing.Size(34, 50)
        Me.alarmpanelback.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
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
        Me.DIALabel.Text = "Set Time"
        Me.DIALabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'AlertButtonPanel
        '
        Me.AlertButtonPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AlertButtonPanel.Controls.Add(Me.NAMEBOX)
        Me.AlertButtonPanel.Controls.Add(Me.OKBox1)
        Me.AlertButtonPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.AlertButtonPanel.Location = New System.Drawing.Point(4, 143)
        Me.AlertButtonPanel.Name = "AlertButtonPanel"
        Me.AlertButtonPanel.Size = New System.Drawing.Size(161, 35)
        '
        'NAMEBOX
        '
        Me.NAMEBOX.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NAMEBOX.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NAMEBOX.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.NAMEBOX.Location = New System.Drawing.Point(3, 6)
        Me.NAMEBOX.Name = "NAMEBOX"
        Me.NAMEBOX.Size = New System.Drawing.Size(95, 26)
        Me.NAMEBOX.TabIndex = 18
        '
        'OKBox1
        '
        Me.OKBox1.Dock = System.Windows.Forms.DockStyle.Right
        Me.OKBox1.Location = New System.Drawing.Point(126, 0)
        Me.OKBox1.Name = "OKBox1"
        Me.OKBox1.Size = New System.Drawing.Size(35, 35)
        Me.OKBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'DIPanelRightBorder
        '
        Me.DIPanelRightBorder.BackColor = System.Drawing.Color.Red
        Me.DIPanelRightBorder.Dock = System.Windows.Forms.DockStyle.Right
        Me.DIPanelRightBorder.Location = New System.Drawing.Point(165, 4)
        Me.DIPanelRightBorder.Name = "DIPanelRightBorder"
        Me.DIPanelRightBorder.Size = New System.Drawing.Size(4, 174)
        '
        'DIPanelLeftBorder
        '
        Me.DIPanelLeftBorder.BackColor = System.Drawing.Color.Red
        Me.DIPanelLeftBorder.Dock = System.Windows.Forms.DockStyle.Left
        Me.DIPanelLeftBorder.Location = New System.Drawing.Point(0, 4)
        Me.DIPanelLeftBorder.Name = "DIPanelLeftBorder"
        Me.DIPanelLeftBorder.Size = New System.Drawing.Size(4, 174)
        '
        'DIPanelBottomBorder
        '
        Me.DIPanelBottomBorder.BackColor = System.Drawing.Color.Red
        Me.DIPanelBottomBorder.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DIPanelBottomBorder.Location = New System.Drawing.Point(0, 178)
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
        'SFormTimer1
        '
        Me.SFormTimer1.Enabled = True
        '
        'NewSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(240, 320)
        Me.Controls.Add(Me.SetAlarmPanel)
        Me.Controls.Add(Me.ContentPanel)
        Me.Controls.Add(Me.ButtonPanel)
        Me.Controls.Add(Me.TitlePanel)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "NewSettings"
        Me.Text = "RockClock Settings"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TitlePanel.ResumeLayout(False)
        Me.ButtonPanel.ResumeLayout(False)
        Me.ContentPanel.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.SetAlarmPanel.ResumeLayout(False)
        Me.DIACONTENTPanel.ResumeLayout(False)
        Me.AlertButtonPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TitlePanel As System.Windows.Forms.Panel
    Friend WithEvents ButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel1Image As System.Windows.Forms.PictureBox
    Friend WithEvents Panel9Image As System.Windows.Forms.PictureBox
    Friend WithEvents Panel8Image As System.Windows.Forms.PictureBox
    Friend WithEvents Panel7Image As System.Windows.Forms.PictureBox
    Friend WithEvents Panel6Image As System.Windows.Forms.PictureBox
    Friend WithEvents Panel5Image As System.Windows.Forms.PictureBox
    Friend WithEvents Panel4Image As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3Image As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2Image As System.Windows.Forms.PictureBox
    Friend WithEvents P10L2 As System.Windows.Forms.Label
    Friend WithEvents P10L1 As System.Windows.Forms.Label
    Friend WithEvents Panel10Image As System.Windows.Forms.PictureBox
    Friend WithEvents P9L2 As System.Windows.Forms.Label
    Friend WithEvents P9L1 As System.Windows.Forms.Label
    Friend WithEvents P8L2 As System.Windows.Forms.Label
    Friend WithEvents P8L1 As System.Windows.Forms.Label
    Friend WithEvents P7L2 As System.Windows.Forms.Label
    Friend WithEvents P7L1 As System.Windows.Forms.Label
    Friend WithEvents P6L2 As System.Windows.Forms.Label
    Friend WithEvents P6L1 As System.Windows.Forms.Label
    Friend WithEvents P5L2 As System.Windows.Forms.Label
    Friend WithEvents P5L1 As System.Windows.Forms.Label
    Friend WithEvents P4L2 As System.Windows.Forms.Label
    Friend WithEvents P4L1 As System.Windows.Forms.Label
    Friend WithEvents P3L2 As System.Windows.Forms.Label
    Friend WithEvents P3L1 As System.Windows.Forms.Label
    Friend WithEvents P2L2 As System.Windows.Forms.Label
    Friend WithEvents P2L1 As System.Windows.Forms.Label
    Friend WithEvents P1L2 As System.Windows.Forms.Label
    Friend WithEvents P1L1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button3 As System.Windows.Forms.PictureBox
    Friend WithEvents Button2 As System.Windows.Forms.PictureBox
    Friend WithEvents Button4 As System.Windows.Forms.PictureBox
    Friend WithEvents SetAlarmPanel As System.Windows.Forms.Panel
    Friend WithEvents DIACONTENTPanel As System.Windows.Forms.Panel
    Friend WithEvents TouchListBox2 As mirabyte.Mobile.TouchControls.TouchListBox
    Friend WithEvents TouchListBox1 As mirabyte.Mobile.TouchControls.TouchListBox
    Friend WithEvents alarmpanelback As System.Windows.Forms.PictureBox
    Friend WithEvents DIALabel As System.Windows.Forms.Label
    Friend WithEvents AlertButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents NAMEBOX As System.Windows.Forms.TextBox
    Friend WithEvents OKBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents DIPanelRightBorder As System.Windows.Forms.Panel
    Friend WithEvents DIPanelLeftBorder As System.Windows.Forms.Panel
    Friend WithEvents DIPanelBottomBorder As System.Windows.Forms.Panel
    Friend WithEvents DIPanelTopBorder As System.Windows.Forms.Panel
    Friend WithEvents SFormTimer1 As System.Windows.Forms.Timer
    Friend WithEvents Button5 As System.Windows.Forms.PictureBox
    Friend WithEvents Button6 As System.Windows.Forms.PictureBox
    Friend WithEvents TouchListBox3 As mirabyte.Mobile.TouchControls.TouchListBox
End Class
