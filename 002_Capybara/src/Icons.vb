''' <summary>
''' Dialog form where picking an item in Icons_lsv fills URL_txt with a path built from that item's
''' text, and the OK or Cancel button sets the matching DialogResult before closing.
''' </summary>
Public Class Icons

    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


    Private Sub Icons_lsv_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Icons_lsv.SelectedIndexChanged
        Try
            Dim TechName As String
            ' Clearing the selection also raises this event, and then SelectedItems(0) throws; the
            ' empty Catch leaves URL_txt unchanged in that case.
            TechName = Icons_lsv.SelectedItems(0).Text
            ' Spaces become underscores and letters become lower case, so "Solar Panel" gives
            ' "ui\techs\solar_panel\solar_panel".
            URL_txt.Text = "ui\techs\" & TechName.Replace(" ", "_").ToLower & "\" & TechName.Replace(" ", "_").ToLower
        Catch ex As Exception

        End Try
    End Sub
End Class
