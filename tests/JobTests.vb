Imports Sinhala_Sub_Machine_v2

''' <summary>One test a job, through the main window as the program starts it.</summary>
Public Class JobTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so each test starts with its own
    ''' fresh main window and temp file.
    ''' </summary>
    Private ReadOnly window As main = StartMain()
    ''' <summary>
    ''' GetTempFileName also creates the file, empty, which is why the save test deletes it first.
    ''' </summary>
    Private ReadOnly file As String = IO.Path.GetTempFileName()

    ''' <summary>
    ''' xUnit calls this after each test, closing that test's window and removing its file.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        window.Close()
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub StartOpensTheMainWindowWhenTheInternetAnswers()
        Assert.True(window.Visible)
        Assert.Equal("Sinhala Sub Machine v2", window.CarbonFiberTheme1.Text)
    End Sub

    <Fact>
    Public Sub TheConnectionCheckFailsWhenNothingAnswers()
        ' Port 0 takes a free port; stopping the listener afterwards leaves a known address where
        ' nothing answers.
        Dim closed As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        closed.Start()
        Dim proxy = Net.WebRequest.DefaultWebProxy
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://" & closed.LocalEndpoint.ToString())
        closed.Stop()
        Try
            Assert.False(window.CheckForInternetConnection())
        Finally
            ' The default proxy is process-wide, so it is put back even when the assertion fails.
            Net.WebRequest.DefaultWebProxy = proxy
        End Try
    End Sub

    <Fact>
    Public Sub BrowseLoadsTheChosenSubtitle()
        IO.File.WriteAllLines(file, {"1", "00:00:01,000 --> 00:00:02,000", "Hi there", ""})
        ' Checks that a successful browse also empties the translated list.
        window.CarbonFiberListBox3.Items.Add("old")
        ' The click opens a modal file dialog, so the file is chosen in the handler while the
        ' click is still waiting.
        Answer(Sub() Click(window.CarbonFiberButton1), Sub(dialog) Choose(dialog, file))
        Assert.Equal(file, window.CarbonFiberTextBox1.Text)
        Assert.Equal({"1", "00:00:01,000 --> 00:00:02,000", "Hi there", ""}, window.CarbonFiberListBox1.Items.Cast(Of String)())
        Assert.Empty(window.CarbonFiberListBox3.Items)
        Assert.Equal("4 subtitle rows", window.CarbonFiberLabel1.Text)
        Assert.Equal("Status : Ready", window.statusLabel.Text)
        Assert.True(window.CarbonFiberButton2.Enabled)
        Assert.False(window.CarbonFiberButton3.Visible OrElse window.CarbonFiberButton4.Visible)
        Assert.True(window.TrackBar1.Enabled)
    End Sub

    <Fact>
    Public Sub ACancelledBrowseShowsTheErrorAndClearsTheLists()
        window.CarbonFiberListBox1.Items.Add("old")
        window.CarbonFiberListBox3.Items.Add("old")
        Dim message As String = Nothing
        ' Choosing Nothing cancels the dialog, and the message box that follows is dismissed and
        ' its text kept.
        Answer(Sub() Click(window.CarbonFiberButton1), Sub(dialog) Choose(dialog, Nothing), Sub(box) message = Dismiss(box))
        Assert.NotEmpty(message)
        Assert.Empty(window.CarbonFiberListBox1.Items)
        Assert.Empty(window.CarbonFiberListBox3.Items)
    End Sub

    <Fact>
    Public Sub StartOverTranslatesEachLineWithLetters()
        window.CarbonFiberListBox1.Items.AddRange({"1", "00:00:01,000 --> 00:00:02,000", "Hi there", "...", "", "2", "Bye"})
        ' A 10 ms tick keeps the run short.
        window.Timer1.Interval = 10
        Dim message As String = Nothing
        ' Running twice checks that a second start over replaces the translated list instead of
        ' adding to it.
        For Each run In {1, 2}
            Click(window.CarbonFiberButton2)
            Answer(Sub() RunUntil(Function() window.statusLabel.Text = "Status : 100% Complete"), Sub(box) message = Dismiss(box))
            ' Only Latin letters change; numbers, timing lines, "..." and empty lines come through
            ' unchanged.
            Assert.Equal({"1", "00:00:01,000 --> 00:00:02,000", "හඉ ටහඑරඑ", "...", "", "2", "බයඑ"}, window.CarbonFiberListBox3.Items.Cast(Of String)())
        Next
        Assert.StartsWith("Done!", message)
        ' The status label must be at least as wide as its text, measured with the same flags as
        ' CarbonFiberLabel.
        Assert.True(window.statusLabel.Width >= TextRenderer.MeasureText(window.statusLabel.Text, window.statusLabel.Font, Size.Empty, TextFormatFlags.NoPadding).Width)
        Assert.False(window.Timer1.Enabled)
        Assert.True(window.CarbonFiberButton2.Enabled)
        Assert.Equal(0.0, window.CarbonFiberProgressBar1.Progress)
    End Sub

    <Fact>
    Public Sub StartOverWithNothingLoadedDoesNothing()
        Click(window.CarbonFiberButton2)
        Assert.False(window.Timer1.Enabled)
        Assert.Equal("Status : Ready", window.statusLabel.Text)
    End Sub

    <Fact>
    Public Sub PauseStopsTheTranslationAndResumeGoesOn()
        window.CarbonFiberListBox1.Items.AddRange({"Hi", "Bye"})
        Click(window.CarbonFiberButton2)
        Click(window.CarbonFiberButton4)
        Assert.False(window.Timer1.Enabled)
        Assert.Equal("Status : Paused", window.statusLabel.Text)
        Assert.True(window.CarbonFiberButton3.Visible AndAlso window.CarbonFiberButton3.Enabled)
        Assert.False(window.CarbonFiberButton4.Visible)
        Click(window.CarbonFiberButton3)
        Assert.True(window.Timer1.Enabled)
        Assert.Equal("Status : Running", window.statusLabel.Text)
        Assert.True(window.CarbonFiberButton4.Visible AndAlso window.CarbonFiberButton4.Enabled)
        Assert.False(window.CarbonFiberButton3.Visible)
    End Sub

    <Fact>
    Public Sub TheSpeedSliderSetsTheSecondsBetweenLines()
        window.TrackBar1.Value = 7
        ' Setting Value alone raises no Scroll, so OnScroll is invoked directly; 7 gives 7000 ms
        ' and the label "7x".
        Raise(window.TrackBar1, "OnScroll", EventArgs.Empty)
        Assert.Equal(7000, window.Timer1.Interval)
        Assert.Equal("7x", window.CarbonFiberLabel5.Text)
    End Sub

    <Fact>
    Public Sub SaveSubWritesEachTranslatedItemOnItsOwnLine()
        ' The file already exists from GetTempFileName, so deleting it shows that saving creates
        ' it.
        IO.File.Delete(file)
        window.CarbonFiberListBox3.Items.AddRange({"1", "හඉ", "2"})
        Answer(Sub() Click(window.CarbonFiberButton6), Sub(dialog) Choose(dialog, file))
        Assert.Equal({"1", "හඉ", "2"}, IO.File.ReadAllLines(file))
    End Sub

    <Fact>
    Public Sub AboutShowsTheCreditsUntilItsButtonClosesIt()
        Answer(Sub() Click(window.CarbonFiberButton5),
               Sub(about)
                   Dim credits = CType(about, aboutform)
                   Assert.Equal("Sinhala Sub Machine v2 : About", credits.CarbonFiberTheme1.Text)
                   Assert.All({credits.LinkLabel1, credits.LinkLabel2, credits.LinkLabel3}, Sub(link) Assert.Equal("Facebook", link.Text))
                   Click(credits.CarbonFiberControlButton1)
                   Assert.False(credits.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub HelpShowsHowTheProgramIsUsedUntilItsButtonClosesIt()
        Answer(Sub() window.Button1.PerformClick(),
               Sub(help)
                   Dim guide = CType(help, helpfrm)
                   Assert.Contains("START OVER", guide.Label1.Text)
                   Click(guide.CarbonFiberControlButton1)
                   Assert.False(guide.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheTitleMovesTheWindowAndItsCloseButtonClosesIt()
        Dim start = window.Location
        ' The frame reads MousePosition, not the event's point, so the cursor is moved as well. A
        ' press at (60,10) lies in the 30 pixel title band, and the move by (30,20) shifts the
        ' window by the same amount.
        Cursor.Position = New Point(start.X + 60, start.Y + 10)
        Raise(window.CarbonFiberTheme1, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 60, 10, 0))
        Cursor.Position = New Point(start.X + 90, start.Y + 30)
        Raise(window.CarbonFiberTheme1, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 90, 30, 0))
        Raise(window.CarbonFiberTheme1, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 90, 30, 0))
        Assert.Equal(New Point(start.X + 30, start.Y + 20), window.Location)
        Click(window.CarbonFiberControlButton1)
        ' A modeless form is disposed when it closes, so IsDisposed shows the close button worked.
        Assert.True(window.IsDisposed)
    End Sub
End Class
