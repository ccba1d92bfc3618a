''' <summary>
''' Opens a fixed web profile address when one of the dialog's three link labels is clicked, with
''' each label bound to its own handler and sharing no state with the others.
''' </summary>
Public Class aboutform

    Private Sub CarbonFiberTheme1_Click(sender As Object, e As EventArgs) Handles CarbonFiberTheme1.Click

    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub

    ''' <summary>
    ''' The address goes to Process.Start rather than an embedded browser, so the system picks the
    ''' program that opens it.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("https://www.facebook.com/sample.master")
    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Process.Start("https://www.facebook.com/sample.tester")
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Process.Start("https://www.facebook.com/sample.developer")
    End Sub
End Class
