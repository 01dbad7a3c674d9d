''' <summary>
''' Rebuilds an HTML img tag from the URL box on every edit; clicking either box selects all its
''' text for copying, and the link opens a web page.
''' </summary>
Public Class Form1

    Private Sub txtUrl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUrl.Click
        txtUrl.SelectAll()
    End Sub

    Private Sub txtUrl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUrl.TextChanged
        ' Chr(34) is a double quote, so typing a.png gives <img src="a.png">.
        txtHtml.Text = "<img src=" & Chr(34) & txtUrl.Text & Chr(34) & ">"
    End Sub

    Private Sub txtHtml_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHtml.Click
        txtHtml.SelectAll()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://www.samplesite.example/")
    End Sub

End Class
