' Loads a subtitle file into CarbonFiberListBox1 one row per line, then walks those rows on Timer1
' and builds an output list in CarbonFiberListBox3 that can be saved as a file. Each tick first
' collects the text of the "result_box" element of wb's document, then writes the selected row
' into the "source" element and moves the selection on by one. Rows without letters are copied
' straight to the output instead. When the selection runs off the end, the done flag lets one more
' tick collect the last result before the timer stops. The pause and resume buttons and the
' trackbar only change Timer1, so a paused run keeps its place.
Imports System.IO
Imports System.Text
Public Class main
    Dim openDialog As New OpenFileDialog
    Dim done As Boolean = False
    Dim convertedtext As String = Nothing

    ''' <summary>
    ''' The program ends here when the connection check fails, so no other handler runs without a
    ''' connection.
    ''' </summary>
    Private Sub main_Load(sender As Object, e As EventArgs) Handles Me.Load
        If CheckForInternetConnection() = False Then
            MsgBox("Please check your internet connection !", MsgBoxStyle.Critical, "No Internet connection found")
            End
        End If
    End Sub

    Private Sub CarbonFiberButton1_Click(sender As Object, e As EventArgs) Handles CarbonFiberButton1.Click
        Try
            openDialog.Filter = "Subtitle Files|*.srt;*.sub;*.sbv;*.mpsub;*.lrc;*.cap"
            openDialog.ShowDialog()
            CarbonFiberTextBox1.Text = openDialog.FileName
            ' Each line of the file becomes one list item, blank lines included, so the row count
            ' in the label matches the file's line count.
            Dim lines As String() = IO.File.ReadAllLines(openDialog.FileName)
            ' Clearing the output list here keeps results from an earlier file out of the next
            ' save.
            CarbonFiberListBox1.Items.Clear()
            CarbonFiberListBox3.Items.Clear()
            CarbonFiberListBox1.Items.AddRange(lines)
            CarbonFiberLabel1.Text = CarbonFiberListBox1.Items.Count.ToString & " subtitle rows"
            CarbonFiberButton2.Enabled = True
            CarbonFiberButton3.Enabled = False
            CarbonFiberButton4.Enabled = False
            CarbonFiberButton3.Visible = False
            CarbonFiberButton4.Visible = False
            TrackBar1.Enabled = True
            statusLabel.Text = "Status : Ready"
        Catch ex As Exception
            MsgBox(ex.Message)
            CarbonFiberListBox1.Items.Clear()
            CarbonFiberListBox3.Items.Clear()
            CarbonFiberButton2.Enabled = True
            CarbonFiberButton3.Enabled = False
            CarbonFiberButton4.Enabled = False
            CarbonFiberButton3.Visible = False
            CarbonFiberButton4.Visible = False
        End Try
    End Sub

    Private Sub CarbonFiberButton2_Click(sender As Object, e As EventArgs) Handles CarbonFiberButton2.Click
        Try
            ' Starting at row 0 begins the walk from the first line. On an empty list this
            ' assignment throws, and the handler leaves without starting the timer.
            CarbonFiberListBox1.SelectedIndex = 0
            CarbonFiberListBox3.Items.Clear()
            Timer1.Enabled = True
            CarbonFiberButton4.Enabled = True
            CarbonFiberButton3.Enabled = False
            CarbonFiberButton4.Visible = True
            CarbonFiberButton3.Visible = False
            statusLabel.Text = "Status : Running"
            wb.Document.GetElementById("source").SetAttribute("Value", "")
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' When the selection is -1 after the last row, the count itself is used, so the bar reads
        ' 100. With 5 rows and row 2 selected, 2 / 5 * 100 gives 40.
        CarbonFiberProgressBar1.Progress = Math.Round(If(CarbonFiberListBox1.SelectedIndex = -1, CarbonFiberListBox1.Items.Count, CarbonFiberListBox1.SelectedIndex) / CarbonFiberListBox1.Items.Count * 100, 0)
        CarbonFiberListBox3.TopIndex = CarbonFiberListBox3.Items.Count - 1
        ' The result element is read on every tick, so a row sent on one tick is collected at the
        ' start of the next.
        convertedtext = wb.Document.GetElementById("result_box").InnerText
        ' VB compares a string with Nothing as if it were "", so an empty result text is never
        ' appended.
        If convertedtext <> Nothing And done = False Then
            CarbonFiberListBox3.Items.Add(convertedtext)
            convertedtext = Nothing
        End If
        If done = True Then
            Timer1.Enabled = False
            MsgBox("Done! Now click 'SAVE SUB' button to save subtitles.")
            ' Resetting the flag lets a later run on the same or a new file start cleanly.
            done = False
            CarbonFiberButton2.Enabled = True
            CarbonFiberButton3.Enabled = False
            CarbonFiberButton4.Enabled = False
            CarbonFiberButton3.Visible = False
            CarbonFiberButton4.Visible = False
            CarbonFiberProgressBar1.Progress = 0
            statusLabel.Text = "Status : 100% Complete"
        Else
            ' After the last line the selection is cleared (-1), so that line is handled too.
            If CarbonFiberListBox1.SelectedIndex > -1 Then
                If CheckForAlphaCharacters(CarbonFiberListBox1.SelectedItem.ToString) Then
                    wb.Document.GetElementById("source").SetAttribute("Value", CarbonFiberListBox1.SelectedItem.ToString)
                    ' With 5 rows and row 4 selected, 4 < 4 is false and the selection becomes -1,
                    ' which ends the walk on a later tick.
                    CarbonFiberListBox1.SelectedIndex = If(CarbonFiberListBox1.SelectedIndex < CarbonFiberListBox1.Items.Count - 1, CarbonFiberListBox1.SelectedIndex + 1, -1)

                ElseIf CarbonFiberListBox1.SelectedItem.ToString = "" Then
                    wb.Document.GetElementById("source").SetAttribute("Value", "")
                    CarbonFiberListBox1.SelectedIndex = If(CarbonFiberListBox1.SelectedIndex < CarbonFiberListBox1.Items.Count - 1, CarbonFiberListBox1.SelectedIndex + 1, -1)
                    ' A blank input row adds a blank output row directly, so the output keeps the
                    ' input's line breaks.
                    CarbonFiberListBox3.Items.Add("")
                Else
                    ' Non-empty lines that fail the alpha check are copied unchanged, and "source"
                    ' is cleared as for a blank line.
                    wb.Document.GetElementById("source").SetAttribute("Value", "")
                    CarbonFiberListBox3.Items.Add(CarbonFiberListBox1.SelectedItem.ToString)
                    CarbonFiberListBox1.SelectedIndex = If(CarbonFiberListBox1.SelectedIndex < CarbonFiberListBox1.Items.Count - 1, CarbonFiberListBox1.SelectedIndex + 1, -1)
                End If
            Else
                ' The result check above runs before done is set, so the last line's
                ' translation is still collected; the completion branch then runs on the next
                ' tick.
                done = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Resuming keeps the current selection, so the walk continues from the row where it was
    ''' paused.
    ''' </summary>
    Private Sub CarbonFiberButton3_Click(sender As Object, e As EventArgs) Handles CarbonFiberButton3.Click
        statusLabel.Text = "Status : Running"
        Timer1.Enabled = True
        CarbonFiberButton4.Enabled = True
        CarbonFiberButton3.Enabled = False
        CarbonFiberButton4.Visible = True
        CarbonFiberButton3.Visible = False
    End Sub

    ''' <summary>
    ''' Pausing stops only the timer. The output list and the selection are left as they are.
    ''' </summary>
    Private Sub CarbonFiberButton4_Click(sender As Object, e As EventArgs) Handles CarbonFiberButton4.Click
        statusLabel.Text = "Status : Paused"
        Timer1.Enabled = False
        CarbonFiberButton4.Enabled = False
        CarbonFiberButton3.Enabled = True
        CarbonFiberButton4.Visible = False
        CarbonFiberButton3.Visible = True
    End Sub

    Private Sub TrackBar1_Scroll(sender As Object, e As EventArgs) Handles TrackBar1.Scroll
        ' The trackbar value is the number of seconds per tick: a value of 3 sets 3000 ms and
        ' shows "3x".
        Timer1.Interval = TrackBar1.Value * 1000
        CarbonFiberLabel5.Text = TrackBar1.Value & "x"
    End Sub


    Private Sub CarbonFiberButton5_Click(sender As Object, e As EventArgs) Handles CarbonFiberButton5.Click
        aboutform.ShowDialog()
    End Sub


    Private Sub CarbonFiberButton6_Click(sender As Object, e As EventArgs) Handles CarbonFiberButton6.Click
        Try
            Dim item As Object
            Dim saveDialog As New SaveFileDialog

            saveDialog.Filter = "Subtitle Files|*.srt;*.sub;*.sbv;*.mpsub;*.lrc;*.cap"
            saveDialog.InitialDirectory = openDialog.FileName
            saveDialog.RestoreDirectory = True
            If saveDialog.ShowDialog() = DialogResult.OK Then
                Dim sb As StringBuilder = New StringBuilder
                ' AppendLine puts each output item on its own line, so the saved file has one line
                ' per item in CarbonFiberListBox3.
                For Each item In CarbonFiberListBox3.Items
                    sb.AppendLine(item)
                Next item
                IO.File.WriteAllText(saveDialog.FileName, sb.ToString())
            Else
                'User clicked cancel
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        helpfrm.ShowDialog()
    End Sub

    ' True when a well-known web address answers; any failure means no connection.
    Public Function CheckForInternetConnection() As Boolean
        ' Any exception from the download counts as no connection, and Using disposes the client
        ' on both paths.
        Try
            Using client As New Net.WebClient
                client.DownloadString("http://www.google.com")
            End Using
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ' True when the line holds a letter, so that it has words to translate.
    Public Function CheckForAlphaCharacters(line As String) As Boolean
        ' Char.IsLetter tests each character, so "Hi" is true while "12" or a row made only of
        ' digits, colons, commas and "-->" is false.
        Return line.Any(AddressOf Char.IsLetter)
    End Function
End Class
