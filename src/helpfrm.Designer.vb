<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class helpfrm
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
        Me.CarbonFiberTheme1 = New Sinhala_Sub_Machine_v2.CarbonFiberTheme()
        Me.CarbonFiberControlButton1 = New Sinhala_Sub_Machine_v2.CarbonFiberControlButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CarbonFiberTheme1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CarbonFiberTheme1
        '
        Me.CarbonFiberTheme1.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.CarbonFiberTheme1.Controls.Add(Me.Label1)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberControlButton1)
        Me.CarbonFiberTheme1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CarbonFiberTheme1.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CarbonFiberTheme1.Location = New System.Drawing.Point(0, 0)
        Me.CarbonFiberTheme1.Name = "CarbonFiberTheme1"
        Me.CarbonFiberTheme1.Size = New System.Drawing.Size(393, 240)
        Me.CarbonFiberTheme1.TabIndex = 0
        Me.CarbonFiberTheme1.Text = "Sinhala Sub Machine v2 : Help"
        '
        'CarbonFiberControlButton1
        '
        Me.CarbonFiberControlButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CarbonFiberControlButton1.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CarbonFiberControlButton1.Location = New System.Drawing.Point(364, 6)
        Me.CarbonFiberControlButton1.Name = "CarbonFiberControlButton1"
        Me.CarbonFiberControlButton1.Size = New System.Drawing.Size(26, 20)
        Me.CarbonFiberControlButton1.StateClose = True
        Me.CarbonFiberControlButton1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(15, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(363, 180)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "1. Click ""browse.."" and choose a subtitle file. Its lines appear in Sub Preview." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "2. Click START OVER. The lines are translated one by one into Sinhala and appear in Translated Scheme; the bar shows how far it has come." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "3. PAUSE stops the translation for a while; RESUME goes on from where it stopped." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "4. The Speed slider sets the seconds between two lines. On a slow connection give the translator more time." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "5. When ""Done!"" appears, click SAVE SUB and choose where to save the translated subtitle."
        '
        'helpfrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(393, 240)
        Me.Controls.Add(Me.CarbonFiberTheme1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "helpfrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "helpfrm"
        Me.TransparencyKey = System.Drawing.Color.Fuchsia
        Me.CarbonFiberTheme1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CarbonFiberTheme1 As CarbonFiberTheme
    Friend WithEvents CarbonFiberControlButton1 As CarbonFiberControlButton
    Friend WithEvents Label1 As Label
End Class
