<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>What the tests need to start the program and use its windows as a person would.</summary>
Public Module Ui
    Private internet As Net.Sockets.TcpListener

    ''' <summary>Points the program at the stand-ins from stubs/: the internet stand-in as the web
    ''' proxy, and the browser engine stand-in (built beside the tests) for the WebBrowser.</summary>
    Public Sub UseStandIns()
        If internet IsNot Nothing Then Return
        internet = Global.Internet.Internet.Start(0)
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://" & internet.LocalEndpoint.ToString())
        Environment.SetEnvironmentVariable("MONO_BROWSER_ENGINE", "webkit")
    End Sub

    ''' <summary>Starts the main window as the program's own start does.</summary>
    Public Function StartMain() As Sinhala_Sub_Machine_v2.main
        UseStandIns()
        Dim window = CType(New Starter().CreateMainForm(), Sinhala_Sub_Machine_v2.main)
        Answer(AddressOf window.Show)
        Return window
    End Function

    Private Class Starter
        Inherits Sinhala_Sub_Machine_v2.My.MyApplication

        Public Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    ''' <summary>Calls a control's protected handler, as a click, scroll or mouse action would.</summary>
    Public Sub Raise(control As Control, handler As String, e As EventArgs)
        control.GetType().GetMethod(handler, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(control, {e})
    End Sub

    Public Sub Click(control As Control)
        Raise(control, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>Does what opens modal windows, and answers each window that then shows with the
    ''' next of the answers; a window beyond them is closed, and fails the test.</summary>
    Public Sub Answer(open As Action, ParamArray answers As Action(Of Form)())
        Dim seen = Application.OpenForms.Cast(Of Form)().ToList()
        Dim answered = 0
        Dim watch As New Timer With {.Interval = 50}
        AddHandler watch.Tick,
            Sub()
                Dim shown = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso f.Modal AndAlso Not seen.Contains(f))
                If shown Is Nothing Then Return
                seen.Add(shown)
                answered += 1
                If answered > answers.Length Then shown.Close() Else answers(answered - 1)(shown)
            End Sub
        watch.Start()
        open()
        watch.Dispose()
        Assert.Equal(answers.Length, answered)
    End Sub

    ''' <summary>Lets the windows run until the condition holds.</summary>
    Public Sub RunUntil(condition As Func(Of Boolean))
        Dim limit = DateTime.Now.AddSeconds(20)
        Do Until condition()
            Assert.True(DateTime.Now < limit, "timed out")
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    ''' <summary>Types a path into a file dialog and confirms it, or cancels the dialog when the
    ''' path is Nothing.</summary>
    Public Sub Choose(dialog As Form, path As String)
        If path IsNot Nothing Then
            dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
        End If
        dialog.Controls.OfType(Of Button)().First(Function(b) If(path Is Nothing, b.Text = "Cancel", b.Text = "Open" OrElse b.Text = "Save")).PerformClick()
    End Sub

    ''' <summary>The text of a message box, and the box closed.</summary>
    Public Function Dismiss(box As Form) As String
        Dim text = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(box))
        box.Controls.OfType(Of Button)().First().PerformClick()
        Return text
    End Function
End Module
