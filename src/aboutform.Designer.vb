<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class aboutform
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(aboutform))
        Me.CarbonFiberTheme1 = New Sinhala_Sub_Machine_v2.CarbonFiberTheme()
        Me.CarbonFiberLabel1 = New Sinhala_Sub_Machine_v2.CarbonFiberLabel()
        Me.CarbonFiberControlButton1 = New Sinhala_Sub_Machine_v2.CarbonFiberControlButton()
        Me.CarbonFiberGroupBox3 = New Sinhala_Sub_Machine_v2.CarbonFiberGroupBox()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.CarbonFiberGroupBox2 = New Sinhala_Sub_Machine_v2.CarbonFiberGroupBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.CarbonFiberGroupBox1 = New Sinhala_Sub_Machine_v2.CarbonFiberGroupBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.CarbonFiberTheme1.SuspendLayout()
        Me.CarbonFiberGroupBox3.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CarbonFiberGroupBox2.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CarbonFiberGroupBox1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CarbonFiberTheme1
        '
        Me.CarbonFiberTheme1.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.CarbonFiberTheme1.BorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.CarbonFiberTheme1.Colors = New Sinhala_Sub_Machine_v2.Bloom(-1) {}
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberLabel1)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberControlButton1)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberGroupBox3)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberGroupBox2)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberGroupBox1)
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
        Me.CarbonFiberTheme1.Size = New System.Drawing.Size(393, 454)
        Me.CarbonFiberTheme1.SmartBounds = True
        Me.CarbonFiberTheme1.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.CarbonFiberTheme1.TabIndex = 0
        Me.CarbonFiberTheme1.Text = "Sinhala Sub Machine v2 : About"
        Me.CarbonFiberTheme1.TransparencyKey = System.Drawing.Color.Fuchsia
        Me.CarbonFiberTheme1.Transparent = False
        '
        'CarbonFiberLabel1
        '
        Me.CarbonFiberLabel1.BackColor = System.Drawing.Color.Transparent
        Me.CarbonFiberLabel1.Colors = New Sinhala_Sub_Machine_v2.Bloom(-1) {}
        Me.CarbonFiberLabel1.Customization = ""
        Me.CarbonFiberLabel1.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CarbonFiberLabel1.Image = Nothing
        Me.CarbonFiberLabel1.Location = New System.Drawing.Point(154, 428)
        Me.CarbonFiberLabel1.Name = "CarbonFiberLabel1"
        Me.CarbonFiberLabel1.NoRounding = False
        Me.CarbonFiberLabel1.Size = New System.Drawing.Size(227, 14)
        Me.CarbonFiberLabel1.TabIndex = 7
        Me.CarbonFiberLabel1.Text = "© Sample_Dev - All Rights Reserved - 2016"
        Me.CarbonFiberLabel1.Transparent = True
        '
        'CarbonFiberControlButton1
        '
        Me.CarbonFiberControlButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CarbonFiberControlButton1.Colors = New Sinhala_Sub_Machine_v2.Bloom(-1) {}
        Me.CarbonFiberControlButton1.Customization = ""
        Me.CarbonFiberControlButton1.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CarbonFiberControlButton1.Image = Nothing
        Me.CarbonFiberControlButton1.Location = New System.Drawing.Point(364, 6)
        Me.CarbonFiberControlButton1.Name = "CarbonFiberControlButton1"
        Me.CarbonFiberControlButton1.NoRounding = False
        Me.CarbonFiberControlButton1.Size = New System.Drawing.Size(26, 20)
        Me.CarbonFiberControlButton1.StateClose = True
        Me.CarbonFiberControlButton1.StateMaximize = False
        Me.CarbonFiberControlButton1.StateMinimize = False
        Me.CarbonFiberControlButton1.TabIndex = 6
        Me.CarbonFiberControlButton1.Text = "CarbonFiberControlButton1"
        Me.CarbonFiberControlButton1.Transparent = False
        '
        'CarbonFiberGroupBox3
        '
        Me.CarbonFiberGroupBox3.BorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.CarbonFiberGroupBox3.Colors = New Sinhala_Sub_Machine_v2.Bloom(-1) {}
        Me.CarbonFiberGroupBox3.Controls.Add(Me.LinkLabel3)
        Me.CarbonFiberGroupBox3.Controls.Add(Me.Label4)
        Me.CarbonFiberGroupBox3.Controls.Add(Me.PictureBox3)
        Me.CarbonFiberGroupBox3.Customization = ""
        Me.CarbonFiberGroupBox3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CarbonFiberGroupBox3.Image = Nothing
        Me.CarbonFiberGroupBox3.Location = New System.Drawing.Point(209, 264)
        Me.CarbonFiberGroupBox3.Movable = True
        Me.CarbonFiberGroupBox3.Name = "CarbonFiberGroupBox3"
        Me.CarbonFiberGroupBox3.NoRounding = False
        Me.CarbonFiberGroupBox3.Sizable = True
        Me.CarbonFiberGroupBox3.Size = New System.Drawing.Size(167, 145)
        Me.CarbonFiberGroupBox3.SmartBounds = True
        Me.CarbonFiberGroupBox3.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.CarbonFiberGroupBox3.TabIndex = 5
        Me.CarbonFiberGroupBox3.Text = "BETA Testing"
        Me.CarbonFiberGroupBox3.TransparencyKey = System.Drawing.Color.Fuchsia
        Me.CarbonFiberGroupBox3.Transparent = False
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(90, 118)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(70, 13)
        Me.LinkLabel3.TabIndex = 1
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Facebook"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(90, 41)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 54)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Alex " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Van" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Doe"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(21, 41)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(63, 62)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        '
        'CarbonFiberGroupBox2
        '
        Me.CarbonFiberGroupBox2.BorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.CarbonFiberGroupBox2.Colors = New Sinhala_Sub_Machine_v2.Bloom(-1) {}
        Me.CarbonFiberGroupBox2.Controls.Add(Me.LinkLabel2)
        Me.CarbonFiberGroupBox2.Controls.Add(Me.Label3)
        Me.CarbonFiberGroupBox2.Controls.Add(Me.PictureBox4)
        Me.CarbonFiberGroupBox2.Customization = ""
        Me.CarbonFiberGroupBox2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CarbonFiberGroupBox2.Image = Nothing
        Me.CarbonFiberGroupBox2.Location = New System.Drawing.Point(12, 264)
        Me.CarbonFiberGroupBox2.Movable = True
        Me.CarbonFiberGroupBox2.Name = "CarbonFiberGroupBox2"
        Me.CarbonFiberGroupBox2.NoRounding = False
        Me.CarbonFiberGroupBox2.Sizable = True
        Me.CarbonFiberGroupBox2.Size = New System.Drawing.Size(188, 145)
        Me.CarbonFiberGroupBox2.SmartBounds = True
        Me.CarbonFiberGroupBox2.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.CarbonFiberGroupBox2.TabIndex = 4
        Me.CarbonFiberGroupBox2.Text = "Developer "
        Me.CarbonFiberGroupBox2.TransparencyKey = System.Drawing.Color.Fuchsia
        Me.CarbonFiberGroupBox2.Transparent = False
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(112, 118)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(70, 13)
        Me.LinkLabel2.TabIndex = 1
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Facebook"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(90, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(101, 54)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Sam " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Riley " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Morgan"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(21, 41)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(63, 62)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 0
        Me.PictureBox4.TabStop = False
        '
        'CarbonFiberGroupBox1
        '
        Me.CarbonFiberGroupBox1.BorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.CarbonFiberGroupBox1.Colors = New Sinhala_Sub_Machine_v2.Bloom(-1) {}
        Me.CarbonFiberGroupBox1.Controls.Add(Me.PictureBox2)
        Me.CarbonFiberGroupBox1.Controls.Add(Me.LinkLabel1)
        Me.CarbonFiberGroupBox1.Controls.Add(Me.Label2)
        Me.CarbonFiberGroupBox1.Controls.Add(Me.Label1)
        Me.CarbonFiberGroupBox1.Controls.Add(Me.PictureBox1)
        Me.CarbonFiberGroupBox1.Customization = ""
        Me.CarbonFiberGroupBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CarbonFiberGroupBox1.Image = Nothing
        Me.CarbonFiberGroupBox1.Location = New System.Drawing.Point(12, 57)
        Me.CarbonFiberGroupBox1.Movable = True
        Me.CarbonFiberGroupBox1.Name = "CarbonFiberGroupBox1"
        Me.CarbonFiberGroupBox1.NoRounding = False
        Me.CarbonFiberGroupBox1.Sizable = True
        Me.CarbonFiberGroupBox1.Size = New System.Drawing.Size(364, 177)
        Me.CarbonFiberGroupBox1.SmartBounds = True
        Me.CarbonFiberGroupBox1.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.CarbonFiberGroupBox1.TabIndex = 0
        Me.CarbonFiberGroupBox1.Text = "Master Developer / Tribute"
        Me.CarbonFiberGroupBox1.TransparencyKey = System.Drawing.Color.Fuchsia
        Me.CarbonFiberGroupBox1.Transparent = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(260, 135)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(92, 22)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 3
        Me.PictureBox2.TabStop = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(141, 144)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(70, 13)
        Me.LinkLabel1.TabIndex = 1
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Facebook"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(153, 81)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(164, 36)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Chris Dana " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Walker"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(153, 57)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Remembering"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(21, 41)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(114, 116)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'aboutform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(393, 454)
        Me.Controls.Add(Me.CarbonFiberTheme1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "aboutform"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "aboutform"
        Me.TransparencyKey = System.Drawing.Color.Fuchsia
        Me.CarbonFiberTheme1.ResumeLayout(False)
        Me.CarbonFiberGroupBox3.ResumeLayout(False)
        Me.CarbonFiberGroupBox3.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CarbonFiberGroupBox2.ResumeLayout(False)
        Me.CarbonFiberGroupBox2.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CarbonFiberGroupBox1.ResumeLayout(False)
        Me.CarbonFiberGroupBox1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CarbonFiberTheme1 As CarbonFiberTheme
    Friend WithEvents CarbonFiberGroupBox1 As CarbonFiberGroupBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents CarbonFiberGroupBox2 As CarbonFiberGroupBox
    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents Label3 As Label
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents CarbonFiberGroupBox3 As CarbonFiberGroupBox
    Friend WithEvents LinkLabel3 As LinkLabel
    Friend WithEvents Label4 As Label
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents CarbonFiberControlButton1 As CarbonFiberControlButton
    Friend WithEvents CarbonFiberLabel1 As CarbonFiberLabel
End Class
