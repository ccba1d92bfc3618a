<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class main
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(main))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.CarbonFiberTheme1 = New Sinhala_Sub_Machine_v2.CarbonFiberTheme()
        Me.CarbonFiberButton6 = New Sinhala_Sub_Machine_v2.CarbonFiberButton()
        Me.CarbonFiberButton5 = New Sinhala_Sub_Machine_v2.CarbonFiberButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.CarbonFiberGroupBox2 = New Sinhala_Sub_Machine_v2.CarbonFiberGroupBox()
        Me.CarbonFiberLabel5 = New Sinhala_Sub_Machine_v2.CarbonFiberLabel()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.CarbonFiberGroupBox1 = New Sinhala_Sub_Machine_v2.CarbonFiberGroupBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.CarbonFiberLabel1 = New Sinhala_Sub_Machine_v2.CarbonFiberLabel()
        Me.statusLabel = New Sinhala_Sub_Machine_v2.CarbonFiberLabel()
        Me.CarbonFiberLabel4 = New Sinhala_Sub_Machine_v2.CarbonFiberLabel()
        Me.CarbonFiberLabel3 = New Sinhala_Sub_Machine_v2.CarbonFiberLabel()
        Me.CarbonFiberLabel2 = New Sinhala_Sub_Machine_v2.CarbonFiberLabel()
        Me.CarbonFiberButton4 = New Sinhala_Sub_Machine_v2.CarbonFiberButton()
        Me.CarbonFiberButton3 = New Sinhala_Sub_Machine_v2.CarbonFiberButton()
        Me.CarbonFiberButton2 = New Sinhala_Sub_Machine_v2.CarbonFiberButton()
        Me.wb = New System.Windows.Forms.WebBrowser()
        Me.CarbonFiberListBox3 = New Sinhala_Sub_Machine_v2.CarbonFiberListBox()
        Me.CarbonFiberListBox1 = New Sinhala_Sub_Machine_v2.CarbonFiberListBox()
        Me.CarbonFiberControlButton2 = New Sinhala_Sub_Machine_v2.CarbonFiberControlButton()
        Me.CarbonFiberControlButton1 = New Sinhala_Sub_Machine_v2.CarbonFiberControlButton()
        Me.CarbonFiberTextBox1 = New Sinhala_Sub_Machine_v2.CarbonFiberTextBox()
        Me.CarbonFiberButton1 = New Sinhala_Sub_Machine_v2.CarbonFiberButton()
        Me.CarbonFiberProgressBar1 = New Sinhala_Sub_Machine_v2.CarbonFiberProgressBar()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CarbonFiberTheme1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CarbonFiberGroupBox2.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CarbonFiberGroupBox1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 3000
        '
        'CarbonFiberTheme1
        '
        Me.CarbonFiberTheme1.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.CarbonFiberTheme1.BorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.CarbonFiberTheme1.Colors = New Sinhala_Sub_Machine_v2.Bloom(-1) {}
        Me.CarbonFiberTheme1.Controls.Add(Me.Label1)
        Me.CarbonFiberTheme1.Controls.Add(Me.PictureBox5)
        Me.CarbonFiberTheme1.Controls.Add(Me.PictureBox4)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberButton6)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberButton5)
        Me.CarbonFiberTheme1.Controls.Add(Me.Button1)
        Me.CarbonFiberTheme1.Controls.Add(Me.PictureBox1)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberGroupBox2)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberGroupBox1)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberLabel4)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberLabel3)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberLabel2)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberButton4)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberButton3)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberButton2)
        Me.CarbonFiberTheme1.Controls.Add(Me.wb)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberListBox3)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberListBox1)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberControlButton2)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberControlButton1)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberTextBox1)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberButton1)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberProgressBar1)
        Me.CarbonFiberTheme1.Customization = ""
        Me.CarbonFiberTheme1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CarbonFiberTheme1.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CarbonFiberTheme1.Icon = CType(resources.GetObject("CarbonFiberTheme1.Icon"), System.Drawing.Icon)
        Me.CarbonFiberTheme1.Image = Nothing
        Me.CarbonFiberTheme1.Location = New System.Drawing.Point(0, 0)
        Me.CarbonFiberTheme1.Movable = True
        Me.CarbonFiberTheme1.Name = "CarbonFiberTheme1"
        Me.CarbonFiberTheme1.NoRounding = False
        Me.CarbonFiberTheme1.ShowIcon = False
        Me.CarbonFiberTheme1.Sizable = True
        Me.CarbonFiberTheme1.Size = New System.Drawing.Size(505, 565)
        Me.CarbonFiberTheme1.SmartBounds = True
        Me.CarbonFiberTheme1.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.CarbonFiberTheme1.TabIndex = 0
        Me.CarbonFiberTheme1.Text = "Sinhala Sub Machine v2"
        Me.CarbonFiberTheme1.TransparencyKey = System.Drawing.Color.Fuchsia
        Me.CarbonFiberTheme1.Transparent = False
        '
        'CarbonFiberButton6
        '
        Me.CarbonFiberButton6.Colors = New Sinhala_Sub_Machine_v2.Bloom(-1) {}
        Me.CarbonFiberButton6.Customization = ""
        Me.CarbonFiberButton6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CarbonFiberButton6.Image = Nothing
        Me.CarbonFiberButton6.Location = New System.Drawing.Point(350, 375)
        Me.CarbonFiberButton6.Name = "CarbonFiberButton6"
        Me.CarbonFiberButton6.NoRounding = False
        Me.CarbonFiberButton6.Size = New System.Drawing.Size(131, 27)
        Me.CarbonFiberButton6.TabIndex = 23
        Me.CarbonFiberButton6.Text = "SAVE SUB"
        Me.CarbonFiberButton6.Transparent = False
        '
        'CarbonFiberButton5
        '
        Me.CarbonFiberButton5.Colors = New Sinhala_Sub_Machine_v2.Bloom(-1) {}
        Me.CarbonFiberButton5.Customization = ""
        Me.CarbonFiberButton5.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CarbonFiberButton5.Image = Nothing
        Me.CarbonFiberButton5.Location = New System.Drawing.Point(347, 506)
        Me.CarbonFiberButton5.Name = "CarbonFiberButton5"
        Me.CarbonFiberButton5.NoRounding = False
        Me.CarbonFiberButton5.Size = New System.Drawing.Size(142, 29)
        Me.CarbonFiberButton5.TabIndex = 22
        Me.CarbonFiberButton5.Text = "About"
        Me.CarbonFiberButton5.Transparent = False
        '
        'Button1
        '
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(439, 421)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(50, 68)
        Me.Button1.TabIndex = 21
        Me.Button1.Text = "Help"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(313, 418)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(10, 70)
        Me.PictureBox1.TabIndex = 20
        Me.PictureBox1.TabStop = False
        '
        'CarbonFiberGroupBox2
        '
        Me.CarbonFiberGroupBox2.BorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.CarbonFiberGroupBox2.Colors = New Sinhala_Sub_Machine_v2.Bloom(-1) {}
        Me.CarbonFiberGroupBox2.Controls.Add(Me.CarbonFiberLabel5)
        Me.CarbonFiberGroupBox2.Controls.Add(Me.TrackBar1)
        Me.CarbonFiberGroupBox2.Customization = ""
        Me.CarbonFiberGroupBox2.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CarbonFiberGroupBox2.Image = Nothing
        Me.CarbonFiberGroupBox2.Location = New System.Drawing.Point(188, 418)
        Me.CarbonFiberGroupBox2.Movable = True
        Me.CarbonFiberGroupBox2.Name = "CarbonFiberGroupBox2"
        Me.CarbonFiberGroupBox2.NoRounding = False
        Me.CarbonFiberGroupBox2.Sizable = True
        Me.CarbonFiberGroupBox2.Size = New System.Drawing.Size(121, 72)
        Me.CarbonFiberGroupBox2.SmartBounds = True
        Me.CarbonFiberGroupBox2.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.CarbonFiberGroupBox2.TabIndex = 19
        Me.CarbonFiberGroupBox2.Text = "Speed"
        Me.CarbonFiberGroupBox2.TransparencyKey = System.Drawing.Color.Fuchsia
        Me.CarbonFiberGroupBox2.Transparent = False
        '
        'CarbonFiberLabel5
        '
        Me.CarbonFiberLabel5.BackColor = System.Drawing.Color.Transparent
        Me.CarbonFiberLabel5.Colors = New Sinhala_Sub_Machine_v2.Bloom(-1) {}
        Me.CarbonFiberLabel5.Customization = ""
        Me.CarbonFiberLabel5.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CarbonFiberLabel5.Image = Nothing
        Me.CarbonFiberLabel5.Location = New System.Drawing.Point(52, 55)
        Me.CarbonFiberLabel5.Name = "CarbonFiberLabel5"
        Me.CarbonFiberLabel5.NoRounding = False
        Me.CarbonFiberLabel5.Size = New System.Drawing.Size(22, 14)
        Me.CarbonFiberLabel5.TabIndex = 24
        Me.CarbonFiberLabel5.Text = "x3"
        Me.CarbonFiberLabel5.Transparent = True
        '
        'TrackBar1
        '
        Me.TrackBar1.Enabled = False
        Me.TrackBar1.LargeChange = 2
        Me.TrackBar1.Location = New System.Drawing.Point(1, 25)
        Me.TrackBar1.Minimum = 1
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(118, 45)
        Me.TrackBar1.TabIndex = 13
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBar1.Value = 3
        '
        'CarbonFiberGroupBox1
        '
        Me.CarbonFiberGroupBox1.BorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.CarbonFiberGroupBox1.Colors = New Sinhala_Sub_Machine_v2.Bloom(-1) {}
        Me.CarbonFiberGroupBox1.Controls.Add(Me.PictureBox3)
        Me.CarbonFiberGroupBox1.Controls.Add(Me.PictureBox2)
        Me.CarbonFiberGroupBox1.Controls.Add(Me.CarbonFiberLabel1)
        Me.CarbonFiberGroupBox1.Controls.Add(Me.statusLabel)
        Me.CarbonFiberGroupBox1.Customization = ""
        Me.CarbonFiberGroupBox1.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CarbonFiberGroupBox1.Image = Nothing
        Me.CarbonFiberGroupBox1.Location = New System.Drawing.Point(22, 418)
        Me.CarbonFiberGroupBox1.Movable = True
        Me.CarbonFiberGroupBox1.Name = "CarbonFiberGroupBox1"
        Me.CarbonFiberGroupBox1.NoRounding = False
        Me.CarbonFiberGroupBox1.Sizable = True
        Me.CarbonFiberGroupBox1.Size = New System.Drawing.Size(160, 72)
        Me.CarbonFiberGroupBox1.SmartBounds = True
        Me.CarbonFiberGroupBox1.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.CarbonFiberGroupBox1.TabIndex = 18
        Me.CarbonFiberGroupBox1.Text = "Info"
        Me.CarbonFiberGroupBox1.TransparencyKey = System.Drawing.Color.Fuchsia
        Me.CarbonFiberGroupBox1.Transparent = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(9, 47)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(18, 21)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 23
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(9, 28)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(18, 21)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 22
        Me.PictureBox2.TabStop = False
        '
        'CarbonFiberLabel1
        '
        Me.CarbonFiberLabel1.BackColor = System.Drawing.Color.Transparent
        Me.CarbonFiberLabel1.Colors = New Sinhala_Sub_Machine_v2.Bloom(-1) {}
        Me.CarbonFiberLabel1.Customization = ""
        Me.CarbonFiberLabel1.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CarbonFiberLabel1.Image = Nothing
        Me.CarbonFiberLabel1.Location = New System.Drawing.Point(29, 29)
        Me.CarbonFiberLabel1.Name = "CarbonFiberLabel1"
        Me.CarbonFiberLabel1.NoRounding = False
        Me.CarbonFiberLabel1.Size = New System.Drawing.Size(90, 14)
        Me.CarbonFiberLabel1.TabIndex = 10
        Me.CarbonFiberLabel1.Text = "0 subtitle rows"
        Me.CarbonFiberLabel1.Transparent = True
        '
        'statusLabel
        '
        Me.statusLabel.BackColor = System.Drawing.Color.Transparent
        Me.statusLabel.Colors = New Sinhala_Sub_Machine_v2.Bloom(-1) {}
        Me.statusLabel.Customization = ""
        Me.statusLabel.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.statusLabel.Image = Nothing
        Me.statusLabel.Location = New System.Drawing.Point(29, 49)
        Me.statusLabel.Name = "statusLabel"
        Me.statusLabel.NoRounding = False
        Me.statusLabel.Size = New System.Drawing.Size(91, 14)
        Me.statusLabel.TabIndex = 17
        Me.statusLabel.Text = "Status : Ready"
        Me.statusLabel.Transparent = True
        '
        'CarbonFiberLabel4
        '
        Me.CarbonFiberLabel4.BackColor = System.Drawing.Color.Transparent
        Me.CarbonFiberLabel4.Colors = New Sinhala_Sub_Machine_v2.Bloom(-1) {}
        Me.CarbonFiberLabel4.Customization = ""
        Me.CarbonFiberLabel4.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CarbonFiberLabel4.Image = Nothing
        Me.CarbonFiberLabel4.Location = New System.Drawing.Point(268, 77)
        Me.CarbonFiberLabel4.Name = "CarbonFiberLabel4"
        Me.CarbonFiberLabel4.NoRounding = False
        Me.CarbonFiberLabel4.Size = New System.Drawing.Size(123, 14)
        Me.CarbonFiberLabel4.TabIndex = 16
        Me.CarbonFiberLabel4.Text = "Translated Scheme :"
        Me.CarbonFiberLabel4.Transparent = True
        '
        'CarbonFiberLabel3
        '
        Me.CarbonFiberLabel3.BackColor = System.Drawing.Color.Transparent
        Me.CarbonFiberLabel3.Colors = New Sinhala_Sub_Machine_v2.Bloom(-1) {}
        Me.CarbonFiberLabel3.Customization = ""
        Me.CarbonFiberLabel3.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CarbonFiberLabel3.Image = Nothing
        Me.CarbonFiberLabel3.Location = New System.Drawing.Point(22, 77)
        Me.CarbonFiberLabel3.Name = "CarbonFiberLabel3"
        Me.CarbonFiberLabel3.NoRounding = False
        Me.CarbonFiberLabel3.Size = New System.Drawing.Size(85, 14)
        Me.CarbonFiberLabel3.TabIndex = 15
        Me.CarbonFiberLabel3.Text = "Sub Preview :"
        Me.CarbonFiberLabel3.Transparent = True
        '
        'CarbonFiberLabel2
        '
        Me.CarbonFiberLabel2.BackColor = System.Drawing.Color.Transparent
        Me.CarbonFiberLabel2.Colors = New Sinhala_Sub_Machine_v2.Bloom(-1) {}
        Me.CarbonFiberLabel2.Customization = ""
        Me.CarbonFiberLabel2.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CarbonFiberLabel2.Image = Nothing
        Me.CarbonFiberLabel2.Location = New System.Drawing.Point(22, 46)
        Me.CarbonFiberLabel2.Name = "CarbonFiberLabel2"
        Me.CarbonFiberLabel2.NoRounding = False
        Me.CarbonFiberLabel2.Size = New System.Drawing.Size(83, 14)
        Me.CarbonFiberLabel2.TabIndex = 14
        Me.CarbonFiberLabel2.Text = "Subtitle File :"
        Me.CarbonFiberLabel2.Transparent = True
        '
        'CarbonFiberButton4
        '
        Me.CarbonFiberButton4.Colors = New Sinhala_Sub_Machine_v2.Bloom(-1) {}
        Me.CarbonFiberButton4.Customization = ""
        Me.CarbonFiberButton4.Enabled = False
        Me.CarbonFiberButton4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CarbonFiberButton4.Image = Nothing
        Me.CarbonFiberButton4.Location = New System.Drawing.Point(324, 459)
        Me.CarbonFiberButton4.Name = "CarbonFiberButton4"
        Me.CarbonFiberButton4.NoRounding = False
        Me.CarbonFiberButton4.Size = New System.Drawing.Size(110, 31)
        Me.CarbonFiberButton4.TabIndex = 12
        Me.CarbonFiberButton4.Text = "PAUSE"
        Me.CarbonFiberButton4.Transparent = False
        Me.CarbonFiberButton4.Visible = False
        '
        'CarbonFiberButton3
        '
        Me.CarbonFiberButton3.Colors = New Sinhala_Sub_Machine_v2.Bloom(-1) {}
        Me.CarbonFiberButton3.Customization = ""
        Me.CarbonFiberButton3.Enabled = False
        Me.CarbonFiberButton3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CarbonFiberButton3.Image = Nothing
        Me.CarbonFiberButton3.Location = New System.Drawing.Point(324, 459)
        Me.CarbonFiberButton3.Name = "CarbonFiberButton3"
        Me.CarbonFiberButton3.NoRounding = False
        Me.CarbonFiberButton3.Size = New System.Drawing.Size(110, 31)
        Me.CarbonFiberButton3.TabIndex = 11
        Me.CarbonFiberButton3.Text = "RESUME"
        Me.CarbonFiberButton3.Transparent = False
        Me.CarbonFiberButton3.Visible = False
        '
        'CarbonFiberButton2
        '
        Me.CarbonFiberButton2.Colors = New Sinhala_Sub_Machine_v2.Bloom(-1) {}
        Me.CarbonFiberButton2.Customization = ""
        Me.CarbonFiberButton2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CarbonFiberButton2.Image = Nothing
        Me.CarbonFiberButton2.Location = New System.Drawing.Point(324, 421)
        Me.CarbonFiberButton2.Name = "CarbonFiberButton2"
        Me.CarbonFiberButton2.NoRounding = False
        Me.CarbonFiberButton2.Size = New System.Drawing.Size(110, 31)
        Me.CarbonFiberButton2.TabIndex = 9
        Me.CarbonFiberButton2.Text = "START OVER"
        Me.CarbonFiberButton2.Transparent = False
        '
        'wb
        '
        Me.wb.Location = New System.Drawing.Point(701, 88)
        Me.wb.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wb.Name = "wb"
        Me.wb.ScriptErrorsSuppressed = True
        Me.wb.Size = New System.Drawing.Size(585, 465)
        Me.wb.TabIndex = 7
        Me.wb.Url = New System.Uri("https://translate.google.lk/#auto/si/", System.UriKind.Absolute)
        Me.wb.Visible = False
        '
        'CarbonFiberListBox3
        '
        Me.CarbonFiberListBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.CarbonFiberListBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CarbonFiberListBox3.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.CarbonFiberListBox3.FormattingEnabled = True
        Me.CarbonFiberListBox3.ItemHeight = 15
        Me.CarbonFiberListBox3.Location = New System.Drawing.Point(260, 99)
        Me.CarbonFiberListBox3.Name = "CarbonFiberListBox3"
        Me.CarbonFiberListBox3.Size = New System.Drawing.Size(221, 270)
        Me.CarbonFiberListBox3.TabIndex = 6
        '
        'CarbonFiberListBox1
        '
        Me.CarbonFiberListBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.CarbonFiberListBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CarbonFiberListBox1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.CarbonFiberListBox1.FormattingEnabled = True
        Me.CarbonFiberListBox1.ItemHeight = 15
        Me.CarbonFiberListBox1.Location = New System.Drawing.Point(22, 99)
        Me.CarbonFiberListBox1.Name = "CarbonFiberListBox1"
        Me.CarbonFiberListBox1.Size = New System.Drawing.Size(240, 270)
        Me.CarbonFiberListBox1.TabIndex = 5
        '
        'CarbonFiberControlButton2
        '
        Me.CarbonFiberControlButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CarbonFiberControlButton2.Colors = New Sinhala_Sub_Machine_v2.Bloom(-1) {}
        Me.CarbonFiberControlButton2.Customization = ""
        Me.CarbonFiberControlButton2.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CarbonFiberControlButton2.Image = Nothing
        Me.CarbonFiberControlButton2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CarbonFiberControlButton2.Location = New System.Drawing.Point(452, 3)
        Me.CarbonFiberControlButton2.Name = "CarbonFiberControlButton2"
        Me.CarbonFiberControlButton2.NoRounding = False
        Me.CarbonFiberControlButton2.Size = New System.Drawing.Size(26, 20)
        Me.CarbonFiberControlButton2.StateClose = False
        Me.CarbonFiberControlButton2.StateMaximize = False
        Me.CarbonFiberControlButton2.StateMinimize = True
        Me.CarbonFiberControlButton2.TabIndex = 4
        Me.CarbonFiberControlButton2.Text = "CarbonFiberControlButton2"
        Me.CarbonFiberControlButton2.Transparent = False
        '
        'CarbonFiberControlButton1
        '
        Me.CarbonFiberControlButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CarbonFiberControlButton1.Colors = New Sinhala_Sub_Machine_v2.Bloom(-1) {}
        Me.CarbonFiberControlButton1.Customization = ""
        Me.CarbonFiberControlButton1.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CarbonFiberControlButton1.Image = Nothing
        Me.CarbonFiberControlButton1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CarbonFiberControlButton1.Location = New System.Drawing.Point(479, 3)
        Me.CarbonFiberControlButton1.Name = "CarbonFiberControlButton1"
        Me.CarbonFiberControlButton1.NoRounding = False
        Me.CarbonFiberControlButton1.Size = New System.Drawing.Size(26, 20)
        Me.CarbonFiberControlButton1.StateClose = True
        Me.CarbonFiberControlButton1.StateMaximize = False
        Me.CarbonFiberControlButton1.StateMinimize = False
        Me.CarbonFiberControlButton1.TabIndex = 3
        Me.CarbonFiberControlButton1.Text = "CarbonFiberControlButton1"
        Me.CarbonFiberControlButton1.Transparent = False
        '
        'CarbonFiberTextBox1
        '
        Me.CarbonFiberTextBox1.Colors = New Sinhala_Sub_Machine_v2.Bloom(-1) {}
        Me.CarbonFiberTextBox1.Customization = ""
        Me.CarbonFiberTextBox1.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CarbonFiberTextBox1.Image = Nothing
        Me.CarbonFiberTextBox1.Location = New System.Drawing.Point(111, 42)
        Me.CarbonFiberTextBox1.MaxLength = 32767
        Me.CarbonFiberTextBox1.Multiline = False
        Me.CarbonFiberTextBox1.Name = "CarbonFiberTextBox1"
        Me.CarbonFiberTextBox1.NoRounding = False
        Me.CarbonFiberTextBox1.ReadOnly = False
        Me.CarbonFiberTextBox1.Size = New System.Drawing.Size(287, 24)
        Me.CarbonFiberTextBox1.TabIndex = 2
        Me.CarbonFiberTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.CarbonFiberTextBox1.Transparent = False
        Me.CarbonFiberTextBox1.UseSystemPasswordChar = False
        '
        'CarbonFiberButton1
        '
        Me.CarbonFiberButton1.Colors = New Sinhala_Sub_Machine_v2.Bloom(-1) {}
        Me.CarbonFiberButton1.Customization = ""
        Me.CarbonFiberButton1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CarbonFiberButton1.Image = Nothing
        Me.CarbonFiberButton1.Location = New System.Drawing.Point(404, 42)
        Me.CarbonFiberButton1.Name = "CarbonFiberButton1"
        Me.CarbonFiberButton1.NoRounding = False
        Me.CarbonFiberButton1.Size = New System.Drawing.Size(77, 24)
        Me.CarbonFiberButton1.TabIndex = 1
        Me.CarbonFiberButton1.Text = "browse.."
        Me.CarbonFiberButton1.Transparent = False
        '
        'CarbonFiberProgressBar1
        '
        Me.CarbonFiberProgressBar1.Current = 0R
        Me.CarbonFiberProgressBar1.Location = New System.Drawing.Point(22, 375)
        Me.CarbonFiberProgressBar1.Maximum = 0R
        Me.CarbonFiberProgressBar1.Name = "CarbonFiberProgressBar1"
        Me.CarbonFiberProgressBar1.Progress = 0R
        Me.CarbonFiberProgressBar1.ShowPercentage = True
        Me.CarbonFiberProgressBar1.Size = New System.Drawing.Size(322, 29)
        Me.CarbonFiberProgressBar1.TabIndex = 0
        Me.CarbonFiberProgressBar1.Text = "CarbonFiberProgressBar1"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(22, 504)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(30, 31)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 24
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(147, 511)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(70, 24)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 25
        Me.PictureBox5.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(62, 514)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 16)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "Powered by"
        '
        'main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(505, 565)
        Me.Controls.Add(Me.CarbonFiberTheme1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sinhala Sub Machine v2"
        Me.TransparencyKey = System.Drawing.Color.Fuchsia
        Me.CarbonFiberTheme1.ResumeLayout(False)
        Me.CarbonFiberTheme1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CarbonFiberGroupBox2.ResumeLayout(False)
        Me.CarbonFiberGroupBox2.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CarbonFiberGroupBox1.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CarbonFiberTheme1 As Sinhala_Sub_Machine_v2.CarbonFiberTheme
    Friend WithEvents CarbonFiberProgressBar1 As Sinhala_Sub_Machine_v2.CarbonFiberProgressBar
    Friend WithEvents CarbonFiberControlButton2 As Sinhala_Sub_Machine_v2.CarbonFiberControlButton
    Friend WithEvents CarbonFiberControlButton1 As Sinhala_Sub_Machine_v2.CarbonFiberControlButton
    Friend WithEvents CarbonFiberTextBox1 As Sinhala_Sub_Machine_v2.CarbonFiberTextBox
    Friend WithEvents CarbonFiberButton1 As Sinhala_Sub_Machine_v2.CarbonFiberButton
    Friend WithEvents CarbonFiberListBox1 As Sinhala_Sub_Machine_v2.CarbonFiberListBox
    Friend WithEvents CarbonFiberListBox3 As Sinhala_Sub_Machine_v2.CarbonFiberListBox
    Friend WithEvents wb As System.Windows.Forms.WebBrowser
    Friend WithEvents CarbonFiberButton2 As Sinhala_Sub_Machine_v2.CarbonFiberButton
    Friend WithEvents CarbonFiberLabel1 As Sinhala_Sub_Machine_v2.CarbonFiberLabel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents CarbonFiberButton3 As Sinhala_Sub_Machine_v2.CarbonFiberButton
    Friend WithEvents CarbonFiberButton4 As Sinhala_Sub_Machine_v2.CarbonFiberButton
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents CarbonFiberLabel2 As Sinhala_Sub_Machine_v2.CarbonFiberLabel
    Friend WithEvents CarbonFiberLabel4 As Sinhala_Sub_Machine_v2.CarbonFiberLabel
    Friend WithEvents CarbonFiberLabel3 As Sinhala_Sub_Machine_v2.CarbonFiberLabel
    Friend WithEvents statusLabel As Sinhala_Sub_Machine_v2.CarbonFiberLabel
    Friend WithEvents CarbonFiberGroupBox1 As Sinhala_Sub_Machine_v2.CarbonFiberGroupBox
    Friend WithEvents CarbonFiberGroupBox2 As Sinhala_Sub_Machine_v2.CarbonFiberGroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents CarbonFiberButton5 As Sinhala_Sub_Machine_v2.CarbonFiberButton
    Friend WithEvents CarbonFiberButton6 As Sinhala_Sub_Machine_v2.CarbonFiberButton
    Friend WithEvents CarbonFiberLabel5 As Sinhala_Sub_Machine_v2.CarbonFiberLabel
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox

End Class
