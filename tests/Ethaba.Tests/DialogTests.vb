Imports System.Net
Imports Xunit

''' <summary>
''' Checks the editor's dialogs: Options, Help and About. Each test sets up handlers with
''' UI.WhenModal before clicking the menu item that opens the dialog, because ShowDialog blocks
''' until the dialog closes and the handlers run from a timer inside its message loop. Options
''' handlers queue further handlers for the colour and font dialogs that the Options buttons open.
''' The tests change settings on the shared default main form, so the Options test writes the
''' original values back when it finishes.
''' </summary>
Public Class DialogTests

    ''' <summary>
    ''' The same font is set in the font dialog and then compared against what the editor shows.
    ''' </summary>
    Private Shared ReadOnly Picked As New Font("DejaVu Serif", 12, FontStyle.Italic)

    ''' <summary>Opens Tools > Options, changes every setting in it and leaves with the given button.</summary>
    Private Shared Sub ChangeOptions(ByVal form As Global.Ethaba.Ethaba, ByVal button As String, Optional ByVal highlight As Boolean = False)
        ' The default instance is the one the menu item shows, so controls set through it are the
        ' controls of the dialog that opens.
        Dim options As Global.Ethaba.Options = Global.Ethaba.My.MyProject.Forms.Options
        UI.WhenModal(Sub(dialog)
                         ' All values are set before the colour and font dialogs open; answering
                         ' those dialogs with OK keeps the values.
                         options.Objects_lbx.SelectedItem = "Keys"
                         options.Colours_cdg.Color = Color.Red
                         options.Interval_nud.Value = 250
                         options.Fonts_fdg.Font = Picked
                         ' These handlers must be queued before the two button clicks below; they
                         ' take the colour dialog and then the font dialog in that order.
                         UI.WhenModal(Sub(colours) UI.Click(colours, "OK"), Sub(fonts) UI.Click(fonts, "OK"))
                         options.Options_tbc.SelectedTab = options.Colours_tpg
                         options.Choose_btn.PerformClick()
                         options.Options_tbc.SelectedTab = options.Settings_tpg
                         options.ChooseFont_btn.PerformClick()
                         options.HighlightSyntax_chk.Checked = highlight
                         ' Leaving with Cancel or OK decides whether the changed settings reach
                         ' the editor.
                         UI.Click(dialog, button)
                     End Sub)
        ' The click returns only after the handlers above have closed the dialog.
        form.OptionsToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>The font that the editor shows on the first occurrence of the word.</summary>
    Private Shared Function FontOf(ByVal form As Global.Ethaba.Ethaba, ByVal word As String) As String
        ' The first occurrence is selected so SelectionFont reports the font of that word.
        form.Code_rtf.Select(form.Code_rtf.Text.IndexOf(word), word.Length)
        Dim shown As Font = form.Code_rtf.SelectionFont
        ' The result is compact, for example "DejaVu Serif 12 Italic", so one string comparison
        ' covers name, size and style.
        Return shown.Name & " " & shown.Size & " " & shown.Style.ToString()
    End Function

    <Fact>
    Public Sub OptionsReachTheEditorOnOkOnly()
        UI.Run(Sub()
                   Dim form = Editor.Fresh("DoKeys(kEnter)" & vbLf & "<STOP>")
                   ' 1000 is set so that the result after Cancel (1000) can be told apart from the
                   ' 250 chosen in the dialog.
                   form.ReadingRate = 1000
                   Dim font As Font = form.Code_rtf.Font
                   ' These values are kept so they can be written back at the end, because the
                   ' form is shared with the other tests.
                   Dim normal As Font = form.NormFont, bold As Font = form.SubFont
                   ChangeOptions(form, "Cancel")
                   ' After Cancel the key colour is still Olive, the value this test also writes
                   ' back at the end.
                   Assert.Equal(Color.Olive, form.KeyColour)
                   Assert.Equal(1000, form.ReadingRate)
                   Assert.True(form.HighlightAlways)
                   Assert.Equal(font, form.Code_rtf.Font)
                   form.SRefreshHighlights()
                   ' With the dialog cancelled, highlighted words keep the normal font at size 8
                   ' in regular style.
                   Assert.Equal(normal.Name & " 8 Regular", FontOf(form, "DoKeys"))
                   ' With highlighting on, the highlighted text takes the chosen font, and <STOP> its bold form.
                   ChangeOptions(form, "OK", True)
                   Assert.Equal(Color.Red, form.KeyColour)
                   Assert.Equal(250, form.ReadingRate)
                   Assert.Equal(Picked.FontFamily, form.Code_rtf.Font.FontFamily)
                   Assert.Equal(Picked.Name & " 12 Italic", FontOf(form, "DoKeys"))
                   Assert.Equal(Picked.Name & " 12 Bold, Italic", FontOf(form, "<STOP>"))
                   ' Leaving with OK and highlighting left unchecked turns HighlightAlways off,
                   ' and the whole text is expected to turn black.
                   ChangeOptions(form, "OK")
                   Assert.False(form.HighlightAlways)
                   form.Code_rtf.SelectAll()
                   Assert.Equal(Color.Black, form.Code_rtf.SelectionColor)
                   ' The shared form gets back the values it had before the test.
                   form.HighlightAlways = True
                   form.KeyColour = Color.Olive
                   form.Code_rtf.Font = font
                   form.NormFont = normal
                   form.SubFont = bold
               End Sub)
    End Sub

    <Fact>
    Public Sub ResetPutsTheColoursBack()
        UI.Run(Sub()
                   Dim form = Editor.Fresh()
                   form.ReadingRate = 1000
                   form.HighlightColour = Color.Red
                   form.VarColour = Color.Red
                   Dim options As Global.Ethaba.Options = Global.Ethaba.My.MyProject.Forms.Options
                   UI.WhenModal(Sub(dialog)
                                    ' A second modal window appears after Reset and is answered
                                    ' with OK before the Options dialog itself is closed.
                                    UI.WhenModal(Sub(box) UI.Click(box, "OK"))
                                    options.Options_tbc.SelectedTab = options.Colours_tpg
                                    options.Reset_btn.PerformClick()
                                    UI.Click(dialog, "OK")
                                End Sub)
                   form.OptionsToolStripMenuItem.PerformClick()
                   ' After Reset, the non-default red colours set above are replaced by Blue and
                   ' Maroon.
                   Assert.Equal(Color.Blue, form.HighlightColour)
                   Assert.Equal(Color.Maroon, form.VarColour)
               End Sub)
    End Sub

    <Fact>
    Public Sub HelpOpensOnRulesAndEachTabSetsAllFourPictures()
        UI.Run(Sub()
                   Dim form = Editor.Fresh()
                   Dim help As Global.Ethaba.Basics = Global.Ethaba.My.MyProject.Forms.Basics
                   Dim tabs = {help.Rules_pic, help.Functions_pic, help.Variables_pic, help.Advanced_pic}
                   ' PictureBox has no PerformClick, so the protected OnClick is called through
                   ' reflection to act as a click on a tab picture.
                   Dim click = GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                   UI.WhenModal(Sub(dialog)
                                    Assert.All(tabs, Sub(picture) Assert.NotNull(picture.Image))
                                    For Each clicked In tabs
                                        For Each picture In tabs
                                            ' Clearing all images before each click means the next
                                            ' assertion passes only if that one click sets all
                                            ' four pictures again.
                                            picture.Image = Nothing
                                        Next
                                        click.Invoke(clicked, {EventArgs.Empty})
                                        Assert.All(tabs, Sub(picture) Assert.NotNull(picture.Image))
                                    Next
                                    ' Closing the dialog lets ShowDialog return, so the menu click
                                    ' below can finish.
                                    dialog.Close()
                                End Sub)
                   form.ContentsToolStripMenuItem.PerformClick()
               End Sub)
    End Sub

    Private Shared Function AboutText(ByVal form As Global.Ethaba.Ethaba) As String
        Dim text As String = Nothing
        UI.WhenModal(Sub(dialog)
                         ' The text is read inside the handler, while the dialog is still open.
                         text = Global.Ethaba.My.MyProject.Forms.Information_dlg.Description_txt.Text
                         dialog.Close()
                     End Sub)
        form.AboutToolStripMenuItem.PerformClick()
        ' Dropping the default instance makes the next call build a new dialog, so the text is
        ' produced again under the changed proxy.
        Global.Ethaba.My.MyProject.Forms.Information_dlg = Nothing
        Return text
    End Function

    <Fact>
    Public Sub AboutShowsTheServedTextOrItsOwn()
        UI.Run(Sub()
                   Dim form = Editor.Fresh()
                   Assert.StartsWith("Ethaba 1.4 edits and runs scripts", AboutText(form))
                   Dim proxy As IWebProxy = WebRequest.DefaultWebProxy
                   ' With requests sent through this proxy, the served text is not fetched and the
                   ' dialog is expected to fall back to its own text.
                   WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:9")
                   Try
                       Assert.StartsWith("Ethaba is an editor for scripts", AboutText(form))
                   Finally
                       ' The original proxy is restored even if the assertion fails, so the next
                       ' tests are unaffected.
                       WebRequest.DefaultWebProxy = proxy
                   End Try
               End Sub)
    End Sub

End Class
