Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Sinhala_Sub_Machine_v2.main
        End Sub
    End Class
End Namespace
