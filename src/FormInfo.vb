''' <summary>
''' Each link click asks the system shell to open a web page via Process.Start, then closes this
''' form.
''' </summary>
Public Class FormInfo

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://www.welnolio.example")
        ' If Process.Start throws, Close is skipped and the form stays open.
        Me.Close()
    End Sub

    Private Sub LinkLicenzaUso_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLicenzaUso.LinkClicked
        System.Diagnostics.Process.Start("http://www.welnolio.example/Terms.aspx")
        Me.Close()
    End Sub
End Class
