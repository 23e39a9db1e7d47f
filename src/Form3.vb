''' <summary>
''' Form with an OK button that closes it and a link that opens a web page.
''' </summary>
Public Class Form3

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The shell opens the address in the system's default browser.
        System.Diagnostics.Process.Start("http://www.thegarlerix.example")
    End Sub
End Class
