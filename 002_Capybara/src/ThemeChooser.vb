''' <summary>
''' Dialog that lets the user pick a theme from a combo box and an image name from a list box whose
''' entries are rebuilt for each theme. Loading selects the first theme, whose change event fills
''' the list, and the OK and Cancel buttons set the matching dialog result before closing.
''' </summary>
Public Class ThemeChooser

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub ThemeChooser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Changing the index from its starting value raises SelectedIndexChanged, so the image
        ' list is filled before the user first sees the dialog.
        Theme_cmb.SelectedIndex = 0
    End Sub

    Private Sub Theme_cmb_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Theme_cmb.SelectedIndexChanged
        Me.Images_lbx.Items.Clear()

        ' Only the exact text "Maps" picks the map list; any other selection gets the load-screen
        ' names.
        If Theme_cmb.SelectedItem = "Maps" Then
            Me.Images_lbx.Items.Add("Caribbean")
            Me.Images_lbx.Items.Add("Carolina")
            Me.Images_lbx.Items.Add("Great Lakes")
            Me.Images_lbx.Items.Add("Great Plains")
            Me.Images_lbx.Items.Add("New England")
            Me.Images_lbx.Items.Add("Pampas")
            Me.Images_lbx.Items.Add("Patagonia")
            Me.Images_lbx.Items.Add("Rockies")
            Me.Images_lbx.Items.Add("Saguenay")
            Me.Images_lbx.Items.Add("Sonora")
            Me.Images_lbx.Items.Add("Texas")
            Me.Images_lbx.Items.Add("Yucatan")
            Me.Images_lbx.Items.Add("Yukon")
        Else
            For i As Integer = 1 To 24
                ' One-digit numbers get a leading zero, so 7 gives "SPC_load_screen_07" and 12
                ' gives "SPC_load_screen_12".
                If i.ToString.Count = 1 Then
                    Me.Images_lbx.Items.Add("SPC_load_screen_0" & i)
                Else
                    Me.Images_lbx.Items.Add("SPC_load_screen_" & i)
                End If
            Next
            Me.Images_lbx.Items.Add("act1_splash")
            Me.Images_lbx.Items.Add("act2_splash")
            Me.Images_lbx.Items.Add("act3_splash")

            Me.Images_lbx.Items.Add("act_1_blood")
            Me.Images_lbx.Items.Add("act_2_ice")
            Me.Images_lbx.Items.Add("act_3_steel")
        End If
        ' Focus moves to the list so the user can pick an image with the keyboard right after
        ' changing theme.
        Me.Images_lbx.Focus()
    End Sub
End Class
