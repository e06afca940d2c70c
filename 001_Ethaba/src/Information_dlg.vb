' Fills the description box with text downloaded over HTTP when the dialog loads, and opens a
' sponsor web page when the link label is clicked.
Imports System.Net
Public NotInheritable Class Information_dlg

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub Information_dlg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim WebClientObj As New WebClient
            ' If the download throws, the empty Catch ignores it and the box keeps its existing
            ' text.
            Description_txt.Text = WebClientObj.DownloadString("http://www.help-host.example/ethaba/AboutInfo.txt")
        Catch
        End Try
    End Sub

    Private Sub Sponsor_lnk_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Sponsor_lnk.LinkClicked
        ' Hands the web address to the operating system, which opens it in the default browser.
        System.Diagnostics.Process.Start("http://www.hosting-offer.example")
    End Sub
End Class
