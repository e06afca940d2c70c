''' <summary>
''' Dialog where the user sets the four syntax-highlighting colours and the text font. The choices
''' are kept in public fields that the calling code can read once the dialog closes with OK or
''' Cancel. The list box picks which category ("Functions", "Comments", "Keys" or "Variables") is
''' being edited, and Display_pic is repainted with that category's current colour whenever the
''' selection, a choice or a reset changes it. The checkbox turns the colour controls on or off, and
''' the font buttons switch TextFont between a chosen font and StandardFont.
''' </summary>
Public Class Options
    ''' <summary>
    ''' Holds Color.Empty until a reset or a colour choice assigns it; the "Functions" category maps
    ''' to this field.
    ''' </summary>
    Public HighlightColour As Color
    Public CommentColour As Color
    Public VarColour As Color
    Public KeyColour As Color
    ''' <summary>
    ''' Starts as its own Font with the same settings as StandardFont; after FontReset_btn_Click
    ''' both fields refer to the same object.
    ''' </summary>
    Public TextFont As New Font("Courier New", 8, FontStyle.Regular)
    Public StandardFont As New Font("Courier New", 8, FontStyle.Regular)

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Choose_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Choose_btn.Click
        ' Cancelling the colour dialog leaves every field and the preview as they were.
        If Colours_cdg.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' SelectedItem must not be Nothing here; Options_Load selects index 0, so one category
            ' is selected once the form has loaded.
            Dim Selected As String = Objects_lbx.SelectedItem.ToString
            If Selected = "Functions" Then
                HighlightColour = Colours_cdg.Color
            ElseIf Selected = "Comments" Then
                CommentColour = Colours_cdg.Color
            ElseIf Selected = "Keys" Then
                KeyColour = Colours_cdg.Color
            ElseIf Selected = "Variables" Then
                VarColour = Colours_cdg.Color
            End If
            ' The preview takes the new colour even if the item text matches none of the four
            ' categories.
            Display_pic.BackColor = Colours_cdg.Color
        Else
            Return
        End If
    End Sub

    Private Sub Reset_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reset_btn.Click
        HighlightColour = Color.Blue
        CommentColour = Color.DarkOrange
        VarColour = Color.Maroon
        KeyColour = Color.Olive
        MsgBox("All syntax colours have been reset!", MsgBoxStyle.Information)
        ' The fields have changed under the current selection, so the preview is repainted for the
        ' selected category.
        Dim Selected As String = Objects_lbx.SelectedItem.ToString
        If Selected = "Functions" Then
            Display_pic.BackColor = HighlightColour
        ElseIf Selected = "Comments" Then
            Display_pic.BackColor = CommentColour
        ElseIf Selected = "Keys" Then
            Display_pic.BackColor = KeyColour
        ElseIf Selected = "Variables" Then
            Display_pic.BackColor = VarColour
        End If
    End Sub

    Private Sub Objects_lbx_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Objects_lbx.SelectedIndexChanged
        Dim Selected As String = Objects_lbx.SelectedItem.ToString
        If Selected = "Functions" Then
            Display_pic.BackColor = HighlightColour
        ElseIf Selected = "Comments" Then
            Display_pic.BackColor = CommentColour
        ElseIf Selected = "Keys" Then
            Display_pic.BackColor = KeyColour
        ElseIf Selected = "Variables" Then
            Display_pic.BackColor = VarColour
        End If
    End Sub

    Private Sub Options_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Moving from the initial index of -1 to 0 raises SelectedIndexChanged, which paints the
        ' preview for the first category.
        Objects_lbx.SelectedIndex = 0
    End Sub

    Private Sub OK_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_btn.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub HighlightSyntax_chk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HighlightSyntax_chk.CheckedChanged
        ' One checkbox state turns all three colour controls on or off together.
        Objects_lbx.Enabled = HighlightSyntax_chk.Checked
        Reset_btn.Enabled = HighlightSyntax_chk.Checked
        Choose_btn.Enabled = HighlightSyntax_chk.Checked
    End Sub

    Private Sub ChooseFont_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChooseFont_btn.Click
        If Fonts_fdg.ShowDialog = Windows.Forms.DialogResult.OK Then
            TextFont = Fonts_fdg.Font
            ' Font reset is offered only after a custom font has been chosen, and it disables
            ' itself again once it has restored StandardFont.
            FontReset_btn.Enabled = True
        Else
            Return
        End If
    End Sub

    Private Sub FontReset_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontReset_btn.Click
        TextFont = StandardFont
        FontReset_btn.Enabled = False
    End Sub

    Private Sub Sponsor_lnk_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Sponsor_lnk.LinkClicked
        System.Diagnostics.Process.Start("http://www.hosting-offer.example")
    End Sub
End Class
