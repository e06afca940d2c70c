''' <summary>
''' Shows help text downloaded for a section chosen from a combo box. Load selects the first entry,
''' which raises the selection event, so the first section is fetched as soon as the dialog opens.
''' Each selection maps a known entry name to its address, passes it to LoadField, and copies the
''' entry name into the title box. The contact button opens the default mail handler and hides the
''' dialog instead of closing it.
''' </summary>
Public Class Support_dlg

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Section_cmb_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Section_cmb.SelectedIndexChanged
        ' An entry not named here fetches nothing, so the text box keeps the previous section
        ' while the title still changes.
        Select Case Section_cmb.SelectedItem
            Case "Welcome"
                LoadField("http://help.example/capybara/support/Welcome.txt")
            Case "Field Explanation"
                LoadField("http://help.example/capybara/support/Fields.txt")
            Case "Popular Maps"
                LoadField("http://help.example/capybara/support/Maps.txt")
        End Select

        Title_txt.Text = Section_cmb.SelectedItem.ToString
    End Sub

    Public Sub LoadField(ByVal URL As String)
        Using support_cli As New System.Net.WebClient

            ' The literal two-character "\n" becomes CR LF so the multiline box shows line breaks; the
            ' download blocks until done. When it fails, the box says so in place of the text.
            Try
                SupportDoc_txt.Text = support_cli.DownloadString(URL).Replace("\n", vbCrLf)
            Catch ex As System.Net.WebException
                SupportDoc_txt.Text = "This section could not be loaded: " & ex.Message
            End Try
        End Using
    End Sub

    Private Sub Support_dlg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Section_cmb.SelectedIndex = 0
    End Sub

    Private Sub Contact_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Contact_btn.Click
        ' Hiding rather than closing leaves the form and its loaded text in place.
        Process.Start("mailto:contact@help.example")
        Me.Hide()
    End Sub
End Class
