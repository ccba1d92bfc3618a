' The carbon fibre theme that the windows are built from: the window's frame, titled boxes,
' labels, buttons, the frame's control buttons, an edit box, lists and a progress bar.

''' <summary>A named colour that takes the place of one of a theme control's own colours.</summary>
Public Class Bloom
    ''' <summary>
    ''' GetColor matches this against the names the controls ask for: "Back", "Border", "TitleTop",
    ''' "TitleBottom", "Header", "Top", "Bottom" and "Text".
    ''' </summary>
    Public Property Name As String
    Public Property Value As Color
End Class

''' <summary>What the drawn theme controls share.</summary>
Public MustInherit Class ThemeControl
    Inherits Control

    ''' <summary>
    ''' Backing field for Transparent; PaintBack reads it through the property to decide whether to
    ''' clear the background.
    ''' </summary>
    Private _transparent As Boolean

    Public Sub New()
        ' UserPaint with AllPaintingInWmPaint leaves all drawing to OnPaint, and ResizeRedraw
        ' repaints on every resize because the border and corners depend on Width and Height.
        ' SupportsTransparentBackColor is what lets the Transparent setter assign
        ' Color.Transparent to BackColor; without it WinForms throws.
        SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or
                 ControlStyles.UserPaint Or ControlStyles.SupportsTransparentBackColor, True)
        ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Starts as an empty array rather than Nothing, so GetColor's loop runs zero times and returns
    ''' the control's own colour instead of failing.
    ''' </summary>
    Public Property Colors As Bloom() = {}
    Public Property Customization As String = ""
    Public Property Image As Image
    Public Property NoRounding As Boolean

    ''' <summary>When on, the parent shows through instead of the control's own background.</summary>
    Public Property Transparent As Boolean
        Get
            Return _transparent
        End Get
        Set(value As Boolean)
            _transparent = value
            If value Then BackColor = Color.Transparent
            Invalidate()
        End Set
    End Property

    ''' <summary>The colour that Colors gives under this name, else the control's own.</summary>
    Protected Function GetColor(name As String, own As Color) As Color
        ' Linear search in array order, so when two entries share a name the first one wins and
        ' the later one is ignored.
        For Each bloom In Colors
            If bloom.Name = name Then Return bloom.Value
        Next
        Return own
    End Function

    ''' <summary>Fills the background, unless the control is transparent.</summary>
    Protected Sub PaintBack(g As Graphics)
        ' When Transparent is on, nothing is cleared, so whatever WinForms painted for the parent
        ' stays visible behind the control.
        If Not Transparent Then g.Clear(GetColor("Back", BackColor))
    End Sub

    ''' <summary>Draws Image, where there is one, and Text after it, in the given area.</summary>
    Protected Sub DrawCaption(g As Graphics, area As Rectangle, color As Color, flags As TextFormatFlags)
        If Image IsNot Nothing Then
            ' The image is always drawn at 16 by 16 and centred vertically: in a 22 pixel high
            ' area its top sits at area.Y + 3.
            g.DrawImage(Image, area.X, area.Y + (area.Height - 16) \ 2, 16, 16)
            ' The text moves 20 pixels right, 16 for the image plus a 4 pixel gap, and loses the
            ' same amount of width.
            area = New Rectangle(area.X + 20, area.Y, area.Width - 20, area.Height)
        End If
        ' VerticalCenter is added to every caller's flags, so callers choose only the horizontal
        ' placement.
        TextRenderer.DrawText(g, Text, Font, area, color, flags Or TextFormatFlags.VerticalCenter)
    End Sub

    ''' <summary>Rounds the corners by painting them in the given colour, unless NoRounding is on.</summary>
    Protected Sub RoundCorners(g As Graphics, corner As Color)
        If NoRounding Then Return
        Using brush As New SolidBrush(corner)
            ' One 2 by 2 square per corner; for a 100 by 30 control the squares start at (0,0),
            ' (98,0), (0,28) and (98,28).
            For Each p In {New Point(0, 0), New Point(Width - 2, 0), New Point(0, Height - 2), New Point(Width - 2, Height - 2)}
                g.FillRectangle(brush, p.X, p.Y, 2, 2)
            Next
        End Using
    End Sub

    ''' <summary>A frame in the border colour around the whole control, with rounded corners.</summary>
    Protected Sub DrawBorder(g As Graphics, corner As Color)
        ' Width - 1 and Height - 1 because DrawRectangle covers one pixel more than the size it is
        ' given, which keeps the right and bottom lines inside the control.
        Using pen As New Pen(GetColor("Border", Color.FromArgb(70, 70, 70)))
            g.DrawRectangle(pen, 0, 0, Width - 1, Height - 1)
        End Using
        ' Called after the frame so the corner squares cover the frame's corner pixels.
        RoundCorners(g, corner)
    End Sub

    Protected Overrides Sub OnTextChanged(e As EventArgs)
        MyBase.OnTextChanged(e)
        ' The caption is only drawn in OnPaint, so a new Text needs a repaint to show.
        Invalidate()
    End Sub
End Class

''' <summary>The window's frame: it fills its form, draws the title and lets the title area
''' move the form and the edges size it.</summary>
Public Class CarbonFiberTheme
    Inherits ThemeControl

    ''' <summary>
    ''' Height of the gradient band and of the area where a left press starts a move.
    ''' </summary>
    Private Const TitleHeight As Integer = 30
    ''' <summary>
    ''' A press this many pixels from an edge sizes the form from that edge.
    ''' </summary>
    Private Const Edge As Integer = 6
    ''' <summary>
    ''' Set on a left press and cleared on any release; while it is set, OnMouseMove moves or sizes
    ''' the form instead of changing the cursor.
    ''' </summary>
    Private grabbing As Boolean
    Private grabEdges As AnchorStyles
    ''' <summary>
    ''' Screen position of the press, taken from MousePosition; each move is measured from here and
    ''' applied to grabBounds, so the form never drifts by adding up small steps.
    ''' </summary>
    Private grabMouse As Point
    Private grabBounds As Rectangle

    ''' <summary>
    ''' These three are copied to the form only in OnParentChanged, so changing them after the frame
    ''' is placed on its form does not reach the form.
    ''' </summary>
    Public Property BorderStyle As FormBorderStyle = FormBorderStyle.None
    Public Property StartPosition As FormStartPosition = FormStartPosition.CenterScreen
    Public Property TransparencyKey As Color = Color.Fuchsia
    Public Property Movable As Boolean = True
    Public Property Sizable As Boolean = True
    ''' <summary>
    ''' When on, the form's MaximumSize becomes the working area of the screen it is on when the
    ''' frame is added, so maximizing leaves the taskbar visible.
    ''' </summary>
    Public Property SmartBounds As Boolean = True
    Public Property ShowIcon As Boolean
    Public Property Icon As Icon

    ''' <summary>The form, where this is the form's own frame and not a box inside it.</summary>
    Private ReadOnly Property Frame As Form
        Get
            ' Nothing when the parent is any other control, such as a panel, which turns off
            ' moving and sizing; CarbonFiberGroupBox relies on this.
            Return TryCast(Parent, Form)
        End Get
    End Property

    Protected Overrides Sub OnParentChanged(e As EventArgs)
        MyBase.OnParentChanged(e)
        ' Also reached when the frame is removed from its parent, since Parent is then Nothing.
        If Frame Is Nothing Then Return
        Frame.FormBorderStyle = BorderStyle
        Frame.StartPosition = StartPosition
        Frame.TransparencyKey = TransparencyKey
        If SmartBounds Then Frame.MaximumSize = Screen.FromControl(Frame).WorkingArea.Size
    End Sub

    ''' <summary>The edges of the frame that a point lies on, where the form may be sized.</summary>
    Private Function EdgesAt(p As Point) As AnchorStyles
        Dim edges = AnchorStyles.None
        ' Sizing is only offered on a Normal window; a maximized or minimized form reports no
        ' edges.
        If Not Sizable OrElse Frame Is Nothing OrElse Frame.WindowState <> FormWindowState.Normal Then Return edges
        ' For a 300 pixel wide frame, x from 0 to 5 is Left and 294 to 299 is Right; both a
        ' vertical and a horizontal test can match, giving a corner.
        If p.X < Edge Then edges = edges Or AnchorStyles.Left
        If p.X >= Width - Edge Then edges = edges Or AnchorStyles.Right
        If p.Y < Edge Then edges = edges Or AnchorStyles.Top
        If p.Y >= Height - Edge Then edges = edges Or AnchorStyles.Bottom
        Return edges
    End Function

    Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        If e.Button <> MouseButtons.Left OrElse Frame Is Nothing Then Return
        grabEdges = EdgesAt(e.Location)
        ' Edges come first: a press within 6 pixels of the top sizes the form even though it also
        ' lies in the title band.
        grabbing = grabEdges <> AnchorStyles.None OrElse
            (Movable AndAlso e.Y < TitleHeight AndAlso Frame.WindowState = FormWindowState.Normal)
        ' Screen coordinates are used because e.Location is relative to this control, which moves
        ' along with the form while it is dragged.
        grabMouse = MousePosition
        grabBounds = Frame.Bounds
    End Sub

    Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
        MyBase.OnMouseMove(e)
        If Not grabbing Then
            ' Top with Left and Bottom with Right share one diagonal cursor; Top with Right and
            ' Bottom with Left fall through to Case Else and get the other diagonal.
            Select Case EdgesAt(e.Location)
                Case AnchorStyles.None : Cursor = Cursors.Default
                Case AnchorStyles.Left, AnchorStyles.Right : Cursor = Cursors.SizeWE
                Case AnchorStyles.Top, AnchorStyles.Bottom : Cursor = Cursors.SizeNS
                Case AnchorStyles.Top Or AnchorStyles.Left, AnchorStyles.Bottom Or AnchorStyles.Right : Cursor = Cursors.SizeNWSE
                Case Else : Cursor = Cursors.SizeNESW
            End Select
            Return
        End If
        ' Example: press at screen (100,50) on the Right edge, then move to (140,50): dx is 40 and
        ' the form becomes 40 pixels wider.
        Dim dx = MousePosition.X - grabMouse.X, dy = MousePosition.Y - grabMouse.Y
        Dim b = grabBounds
        ' Only a title grab has no edges, and only then does the whole form move.
        If grabEdges = AnchorStyles.None Then b.Offset(dx, dy)
        ' The left edge moves by dx while the width shrinks by dx, so the right edge stays put; dx
        ' = -10 gives X - 10 and Width + 10. Top works the same way with dy.
        If grabEdges.HasFlag(AnchorStyles.Left) Then b.X += dx : b.Width -= dx
        If grabEdges.HasFlag(AnchorStyles.Right) Then b.Width += dx
        If grabEdges.HasFlag(AnchorStyles.Top) Then b.Y += dy : b.Height -= dy
        If grabEdges.HasFlag(AnchorStyles.Bottom) Then b.Height += dy
        Frame.Bounds = b
    End Sub

    Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
        MyBase.OnMouseUp(e)
        ' Any button release ends the grab, even one that was never started.
        grabbing = False
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Dim g = e.Graphics
        PaintBack(g)
        ' The 90 degree angle runs the gradient from TitleTop at the top to TitleBottom at the
        ' bottom of the band.
        Using title As New Drawing2D.LinearGradientBrush(New Rectangle(0, 0, Width, TitleHeight),
                GetColor("TitleTop", Color.FromArgb(55, 55, 55)), GetColor("TitleBottom", Color.FromArgb(30, 30, 30)), 90.0F)
            g.FillRectangle(title, 0, 0, Width, TitleHeight)
        End Using
        ' The caption starts 10 pixels in; a shown icon takes 16 pixels plus a 6 pixel gap, moving
        ' the text to 32.
        Dim x = 10
        If ShowIcon AndAlso Icon IsNot Nothing Then
            g.DrawIcon(Icon, New Rectangle(x, (TitleHeight - 16) \ 2, 16, 16))
            x += 22
        End If
        DrawCaption(g, New Rectangle(x, 0, Width - x, TitleHeight), GetColor("Text", ForeColor), TextFormatFlags.Left)
        ' The corners are painted in TransparencyKey, which OnParentChanged made the form's key,
        ' so those pixels become see-through and the window appears rounded.
        DrawBorder(g, TransparencyKey)
    End Sub
End Class

''' <summary>A titled box inside a window.</summary>
Public Class CarbonFiberGroupBox
    Inherits CarbonFiberTheme

    ''' <summary>
    ''' Inherits the frame's mouse handling, but inside a non-Form parent Frame is Nothing, so the
    ''' box neither moves nor sizes anything.
    ''' </summary>
    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Dim g = e.Graphics
        PaintBack(g)
        Using header As New SolidBrush(GetColor("Header", Color.FromArgb(40, 40, 40)))
            g.FillRectangle(header, 0, 0, Width, 22)
        End Using
        DrawCaption(g, New Rectangle(6, 0, Width - 12, 22), GetColor("Text", ForeColor), TextFormatFlags.Left)
        ' The corners take the parent's colour so they blend into what is behind the box.
        DrawBorder(g, If(Parent Is Nothing, BackColor, Parent.BackColor))
    End Sub
End Class

Public Class CarbonFiberLabel
    Inherits ThemeControl

    Protected Overrides Sub OnTextChanged(e As EventArgs)
        MyBase.OnTextChanged(e)
        ' Sized to fit the measured text with the same NoPadding flag that OnPaint draws with, so
        ' the drawn text exactly fills the control; Size.Empty means no width limit.
        Size = TextRenderer.MeasureText(Text, Font, Size.Empty, TextFormatFlags.NoPadding)
    End Sub

    Protected Overrides Sub OnFontChanged(e As EventArgs)
        MyBase.OnFontChanged(e)
        Size = TextRenderer.MeasureText(Text, Font, Size.Empty, TextFormatFlags.NoPadding)
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        PaintBack(e.Graphics)
        DrawCaption(e.Graphics, ClientRectangle, GetColor("Text", ForeColor), TextFormatFlags.Left Or TextFormatFlags.NoPadding)
    End Sub
End Class

''' <summary>A button; its text turns grey while it is disabled.</summary>
Public Class CarbonFiberButton
    Inherits ThemeControl

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Dim g = e.Graphics
        PaintBack(g)
        Using face As New Drawing2D.LinearGradientBrush(ClientRectangle,
                GetColor("Top", Color.FromArgb(70, 70, 70)), GetColor("Bottom", Color.FromArgb(35, 35, 35)), 90.0F)
            g.FillRectangle(face, ClientRectangle)
        End Using
        ' A disabled button always uses grey text, whatever the Colors entries give.
        DrawCaption(g, ClientRectangle, If(Enabled, GetColor("Text", ForeColor), Color.Gray), TextFormatFlags.HorizontalCenter)
        DrawBorder(g, If(Parent Is Nothing, BackColor, Parent.BackColor))
    End Sub
End Class

''' <summary>A button of the window's frame that closes, minimizes or maximizes its form.</summary>
Public Class CarbonFiberControlButton
    Inherits ThemeControl

    Public Property StateClose As Boolean
    Public Property StateMinimize As Boolean
    Public Property StateMaximize As Boolean

    Protected Overrides Sub OnClick(e As EventArgs)
        MyBase.OnClick(e)
        ' FindForm walks up through parents, so the button works even when it sits inside a frame
        ' or box.
        Dim form = FindForm()
        ' The flags are checked in order, so a button with more than one set acts as Close first,
        ' then Minimize.
        If StateClose Then
            form.Close()
        ElseIf StateMinimize Then
            form.WindowState = FormWindowState.Minimized
        ElseIf StateMaximize Then
            ' Toggles: a maximized form is restored to Normal, and any other state becomes
            ' Maximized.
            form.WindowState = If(form.WindowState = FormWindowState.Maximized, FormWindowState.Normal, FormWindowState.Maximized)
        End If
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Dim g = e.Graphics
        PaintBack(g)
        ' The glyphs are drawn around the centre; for a 20 by 20 button the cross runs from (6,6)
        ' to (14,14).
        Dim cx = Width \ 2, cy = Height \ 2
        Using pen As New Pen(GetColor("Text", ForeColor), 2)
            If StateClose Then
                g.DrawLine(pen, cx - 4, cy - 4, cx + 4, cy + 4)
                g.DrawLine(pen, cx - 4, cy + 4, cx + 4, cy - 4)
            ElseIf StateMinimize Then
                g.DrawLine(pen, cx - 5, cy + 4, cx + 5, cy + 4)
            ElseIf StateMaximize Then
                g.DrawRectangle(pen, cx - 5, cy - 4, 10, 8)
            End If
        End Using
        DrawBorder(g, If(Parent Is Nothing, BackColor, Parent.BackColor))
    End Sub
End Class

''' <summary>An edit box in the theme's colours.</summary>
Public Class CarbonFiberTextBox
    Inherits TextBox

    Public Sub New()
        BackColor = Color.FromArgb(35, 35, 35)
        ForeColor = Color.White
        BorderStyle = BorderStyle.FixedSingle
    End Sub

    Public Property Colors As Bloom() = {}
    Public Property Customization As String = ""
    Public Property Image As Image
    Public Property NoRounding As Boolean
    Public Property Transparent As Boolean
End Class

''' <summary>A list that draws its own items in the theme's colours.</summary>
Public Class CarbonFiberListBox
    Inherits ListBox

    Public Sub New()
        ' OwnerDrawFixed makes the list call OnDrawItem for each item, each ItemHeight tall.
        DrawMode = DrawMode.OwnerDrawFixed
        ForeColor = Color.White
    End Sub

    Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
        ' An index of -1 arrives when the list has no items but still draws its focus area;
        ' nothing is drawn then.
        If e.Index < 0 Then Return
        Dim selected = (e.State And DrawItemState.Selected) = DrawItemState.Selected
        Using back As New SolidBrush(If(selected, Color.FromArgb(70, 70, 70), BackColor))
            e.Graphics.FillRectangle(back, e.Bounds)
        End Using
        ' GetItemText applies DisplayMember and formatting, so items need not be strings.
        TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), Font, e.Bounds, ForeColor,
                              TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine)
    End Sub
End Class

''' <summary>A bar filled to Progress percent, with the percentage written on it where
''' ShowPercentage is on.</summary>
Public Class CarbonFiberProgressBar
    Inherits Control

    Private _progress As Double

    Public Sub New()
        SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
        BackColor = Color.FromArgb(30, 30, 30)
        ForeColor = Color.White
    End Sub

    Public Property Current As Double
    Public Property Maximum As Double
    Public Property ShowPercentage As Boolean = True

    Public Property Progress As Double
        Get
            Return _progress
        End Get
        Set(value As Double)
            _progress = value
            ' The bar is drawn only in OnPaint, so each new value needs a repaint.
            Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Dim g = e.Graphics
        g.Clear(BackColor)
        Using fill As New SolidBrush(Color.FromArgb(0, 122, 204))
            ' Example: Width 202 and Progress 25 give (200 * 25 / 100) = 50 pixels, filling x from
            ' 1 to 50 inside the 1 pixel border.
            g.FillRectangle(fill, 1, 1, CInt((Width - 2) * _progress / 100), Height - 2)
        End Using
        Using pen As New Pen(Color.FromArgb(70, 70, 70))
            g.DrawRectangle(pen, 0, 0, Width - 1, Height - 1)
        End Using
        If ShowPercentage Then
            ' The Double is turned into text with the current culture, so 25 shows "25%" and 12.5
            ' shows "12.5%" or "12,5%".
            TextRenderer.DrawText(g, _progress & "%", Font, ClientRectangle, ForeColor,
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End If
    End Sub
End Class
