Imports Sinhala_Sub_Machine_v2

''' <summary>The rules of the theme controls that the windows rest on.</summary>
Public Class ThemeTests

    <Fact>
    Public Sub ControlButtonsMinimizeAndMaximizeOrRestoreTheirForm()
        ' The form is never shown; its WindowState can be set all the same.
        Using form As New Form
            Dim minimize As New CarbonFiberControlButton With {.StateMinimize = True}
            Dim maximize As New CarbonFiberControlButton With {.StateMaximize = True}
            form.Controls.AddRange({minimize, maximize})
            Click(maximize)
            Assert.Equal(FormWindowState.Maximized, form.WindowState)
            ' The second click on the same button restores the maximized form to Normal.
            Click(maximize)
            Assert.Equal(FormWindowState.Normal, form.WindowState)
            Click(minimize)
            Assert.Equal(FormWindowState.Minimized, form.WindowState)
        End Using
    End Sub

    <Fact>
    Public Sub TheFrameSizesItsFormFromAnEdgeAndMovesItOnlyFromTheTitle()
        ' Docked with Fill, the frame is 300 wide, so x = 299 lies within 6 pixels of its right
        ' edge.
        Using form As New Form With {.ClientSize = New Size(300, 200)}
            Dim frame As New CarbonFiberTheme With {.Dock = DockStyle.Fill}
            form.Controls.Add(frame)
            form.Show()
            Dim start = form.Bounds
            Drag(frame, New Point(299, 100), 40, 0)
            Assert.Equal(New Rectangle(start.X, start.Y, start.Width + 40, start.Height), form.Bounds)
            ' (100,100) is below the title band and away from every edge, so the drag must change
            ' nothing.
            Drag(frame, New Point(100, 100), 40, 40)
            Assert.Equal(start.Location, form.Location)
        End Using
    End Sub

    Private Shared Sub Drag(control As Control, from As Point, dx As Integer, dy As Integer)
        ' The frame reads screen positions from MousePosition, so the real cursor is placed before
        ' each event.
        Cursor.Position = control.PointToScreen(from)
        Raise(control, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, from.X, from.Y, 0))
        Cursor.Position = control.PointToScreen(New Point(from.X + dx, from.Y + dy))
        Raise(control, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, from.X + dx, from.Y + dy, 0))
        Raise(control, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, from.X + dx, from.Y + dy, 0))
    End Sub

    <Fact>
    Public Sub TheProgressBarFillsThePercentageItIsGiven()
        Using bar As New CarbonFiberProgressBar With {.Size = New Size(202, 20), .Progress = 25, .ShowPercentage = False},
              picture As New Bitmap(202, 20)
            bar.DrawToBitmap(picture, New Rectangle(0, 0, 202, 20))
            ' At 25 percent of the 200 inner pixels the fill ends at x = 50, so pixel 49 is filled
            ' and pixel 52 shows the background.
            Assert.NotEqual(bar.BackColor.ToArgb(), picture.GetPixel(49, 10).ToArgb())
            Assert.Equal(bar.BackColor.ToArgb(), picture.GetPixel(52, 10).ToArgb())
        End Using
    End Sub
End Class
