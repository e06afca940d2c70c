Imports System.IO
Imports Xunit

Public Class MainFormTests

    <Fact>
    Public Sub OpenFillsTheFieldsFromTheMap()
        ' The arguments follow Maps.Write's order: file name, summary, icon, display name,
        ' description, background, load image. The asserts below check that each attribute lands
        ' in its own box: detailsText in Summary_txt, loadDetailsText in Description_txt,
        ' imagepath in IconSource_txt, loadBackground in Background_txt and the loadss element in
        ' LoadImage_txt.
        Maps.Write("Green Hills", "Line one\nLine two", "ui\techs\bastion\bastion", "Green Hills", "Load\nText", "ui\random_map\texas\texas_ss_01", "ui\history\buildings\B_Fort")
        UI.Run(Sub()
                   Dim main = Maps.Opened("Green Hills")
                   Assert.Equal("Green Hills", main.DisplayName_txt.Text)
                   ' In a Visual Basic string, \n is a backslash and an n, not a line break;
                   ' opening the map turns each such pair into CR LF, so "Load\nText" shows as two
                   ' lines.
                   Assert.Equal("Load" & vbCrLf & "Text", main.Description_txt.Text)
                   Assert.Equal("ui\history\buildings\B_Fort", main.LoadImage_txt.Text)
                   Assert.Equal("ui\random_map\texas\texas_ss_01", main.Background_txt.Text)
                   Assert.Equal("ui\techs\bastion\bastion", main.IconSource_txt.Text)
                   Assert.Equal("Line one" & vbCrLf & "Line two", main.Summary_txt.Text)
                   ' The title carries the open map's display name in brackets after the program
                   ' name.
                   Assert.Equal("Capybara 1.4 - [Green Hills]", main.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AFileThatIsNotAMapLeavesTheFieldsAndReportsIt()
        Maps.Write("Valley", "Summary", "icon", "Valley", "Description", "background", "load")
        ' Broken.xml is plain text, not XML, so opening it must fail.
        File.WriteAllText(Path.Combine(Maps.Folder, "Broken.xml"), "not a map")
        UI.Run(Sub()
                   Dim main = Maps.Opened("Valley")
                   Dim captions As New List(Of String)
                   ' Handlers are listed in the order the windows are expected to open. No answers
                   ' the question asked because Valley is already open, then Broken is picked in
                   ' the Select Map window, then OK is clicked on the error box, whose caption is
                   ' recorded.
                   UI.WhenModal(Sub(box) UI.Click(box, "No"), Maps.Pick("Broken"), UI.Answer("OK", captions))
                   main.OpenToolStripMenuItem.PerformClick()
                   ' There is exactly one error box, and the name and title still show Valley, so
                   ' a failed open keeps what was already loaded.
                   Assert.Equal({"Error Occured"}, captions)
                   Assert.Equal("Valley", main.DisplayName_txt.Text)
                   Assert.Equal("Capybara 1.4 - [Valley]", main.Text)
                   ' A map that fails part way through leaves no map open, so Save writes over neither.
                   Dim unfinished As String = Path.Combine(Maps.Folder, "Partial.xml")
                   ' This map has four of the attributes that Maps.Write produces but lacks
                   ' loadBackground and the loadss element.
                   Dim unfinishedMap As String = "<mapinfo detailsText = ""s"" imagepath = ""i"" displayname = ""Partial"" loadDetailsText = ""d""/>"
                   File.WriteAllText(unfinished, unfinishedMap)
                   ' The fourth handler takes whatever box Save brings up and records its caption.
                   ' It answers Yes if the box is the save question and OK otherwise, so the
                   ' assert shows which box came.
                   UI.WhenModal(Sub(box) UI.Click(box, "No"), Maps.Pick("Partial"), UI.Answer("OK", captions),
                                Sub(box)
                                    captions.Add(box.Text)
                                    UI.Click(box, If(box.Text = "Save Changes?", "Yes", "OK"))
                                End Sub)
                   main.OpenToolStripMenuItem.PerformClick()
                   main.SaveToolStripMenuItem.PerformClick()
                   ' The captions are two open errors followed by the save refusal; no "Save
                   ' Changes?" caption appears, so Save refused without asking.
                   Assert.Equal({"Error Occured", "Error Occured", "Save cannot be performed"}, captions)
                   ' Partial.xml is compared byte for byte, and Valley.xml is checked by its
                   ' display name.
                   Assert.Equal(unfinishedMap, File.ReadAllText(unfinished))
                   Assert.Contains("displayname = ""Valley""", File.ReadAllText(Path.Combine(Maps.Folder, "Valley.xml")))
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveWritesTheMapSoThatOpenReadsItBack()
        ' Write returns the file path that the exact comparison below reads back.
        Dim file As String = Maps.Write("Coast", "s", "i", "Coast", "d", "b", "l")
        UI.Run(Sub()
                   Dim main = Maps.Opened("Coast")
                   ' The name holds each of &, ", < and >, which the saved attribute must carry as
                   ' &amp;, &quot;, &lt; and &gt;.
                   main.DisplayName_txt.Text = "Rocky & ""Stony"" <Coast>"
                   ' The breaks are mixed: both the CR LF and the lone LF become \n in
                   ' loadDetailsText, giving First\nSecond\nThird.
                   main.Description_txt.Text = "First" & vbCrLf & "Second" & vbLf & "Third"
                   main.LoadImage_txt.Text = "ui\history\buildings\B_Dock"
                   main.Background_txt.Text = "ui\singleplayer\act1_splash"
                   main.IconSource_txt.Text = "ui\techs\spies\spies"
                   ' A break typed into a text box under Mono is LF alone; one set from the file is CR LF.
                   main.Summary_txt.Text = "Short" & vbLf & "Summary"
                   ' Save brings up one box, and it is answered Yes so that the file gets written.
                   UI.WhenModal(Sub(box) UI.Click(box, "Yes"))
                   main.SaveToolStripMenuItem.PerformClick()
                   ' The whole file is compared, so attribute order, the spaces around each =, the
                   ' CR LF between lines and the empty cannotReplace are all fixed, in the same
                   ' layout that Maps.Write produces.
                   Assert.Equal("<?xml version = ""1.0"" encoding = ""UTF-8""?>" & vbCrLf & "<mapinfo" & vbCrLf &
                                "detailsText = ""Short\nSummary""" & vbCrLf & "imagepath = ""ui\techs\spies\spies""" & vbCrLf &
                                "displayname = ""Rocky &amp; &quot;Stony&quot; &lt;Coast&gt;""" & vbCrLf & "cannotReplace = """"" & vbCrLf & "loadDetailsText = ""First\nSecond\nThird""" & vbCrLf &
                                "loadBackground = ""ui\singleplayer\act1_splash"">" & vbCrLf & "<loadss>ui\history\buildings\B_Dock</loadss>" & vbCrLf & "</mapinfo>",
                                IO.File.ReadAllText(file))
                   ' Clearing the boxes first means the values asserted below can only have come
                   ' from reading the saved file back.
                   main.ClearFields()
                   Maps.Opened("Coast")
                   Assert.Equal("Rocky & ""Stony"" <Coast>", main.DisplayName_txt.Text)
                   ' Reading undoes the writing: the escapes return to &, ", < and >, and every \n
                   ' comes back as CR LF, whether it began as CR LF or as LF.
                   Assert.Equal("First" & vbCrLf & "Second" & vbCrLf & "Third", main.Description_txt.Text)
                   Assert.Equal("Short" & vbCrLf & "Summary", main.Summary_txt.Text)
                   Assert.Equal("ui\history\buildings\B_Dock", main.LoadImage_txt.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheMapAndItsScript()
        Dim file As String = Maps.Write("Dunes", "s", "i", "Dunes", "d", "b", "l")
        ' The script shares the map's name but has the .xs extension; Delete must remove it along
        ' with the .xml.
        Dim script As String = Path.ChangeExtension(file, ".xs")
        IO.File.WriteAllText(script, "// script")
        UI.Run(Sub()
                   Dim main = Maps.Opened("Dunes")
                   ' OK answers the box that Delete shows.
                   UI.WhenModal(Sub(box) UI.Click(box, "OK"))
                   main.Delete_pic.PerformClick()
                   Assert.False(IO.File.Exists(file))
                   Assert.False(IO.File.Exists(script))
                   ' Joining the three boxes checks in one assert that all of them are empty.
                   Assert.Equal("", main.DisplayName_txt.Text & main.Summary_txt.Text & main.IconSource_txt.Text)
                   ' With no map open, the title drops the bracketed name.
                   Assert.Equal("Capybara 1.4", main.Text)
                   Dim captions As New List(Of String)
                   UI.WhenModal(UI.Answer("OK", captions))
                   ' Save_ots refuses with the same caption as the menu's Save, since the deleted
                   ' map leaves nothing open.
                   main.Save_ots.PerformClick()
                   Assert.Equal({"Save cannot be performed"}, captions)
               End Sub)
    End Sub

    <Fact>
    Public Sub IconsGiveTheTechIconPath()
        Maps.Write("Forest", "s", "old", "Forest", "d", "b", "l")
        UI.Run(Sub()
                   Dim main = Maps.Opened("Forest")
                   Dim icons As Global.Capybara.Icons = Global.Capybara.My.MyProject.Forms.Icons
                   Dim armorImage As String = Nothing
                   UI.WhenModal(Sub(dialog)
                                    ' Icons_ils images are keyed by file name; the key at the
                                    ' Armor Plating item's ImageIndex is armor_plating.JPG, which
                                    ' is the tech name lower-cased with _ in place of the space.
                                    Dim armor As ListViewItem = icons.Icons_lsv.Items.Cast(Of ListViewItem).Single(Function(item) item.Text = "Armor Plating")
                                    armorImage = icons.Icons_ils.Images.Keys(armor.ImageIndex)
                                    ' Steam Power is selected and the selection is then cleared
                                    ' before OK, yet the path comes out for Steam Power, so the
                                    ' dialog keeps the last item selected rather than reading the
                                    ' selection at OK.
                                    icons.Icons_lsv.Items.Cast(Of ListViewItem).Single(Function(item) item.Text = "Steam Power").Selected = True
                                    icons.Icons_lsv.SelectedItems.Clear()
                                    UI.Click(dialog, "OK")
                                End Sub)
                   main.ChooseIcon_btn.PerformClick()
                   ' The tech name gives both the folder and the file under ui\techs: Steam Power
                   ' becomes steam_power\steam_power.
                   Assert.Equal("ui\techs\steam_power\steam_power", main.IconSource_txt.Text)
                   Assert.Equal("armor_plating.JPG", armorImage)
               End Sub)
    End Sub

    <Fact>
    Public Sub ABuildingGivesTheLoadImagePath()
        Maps.Write("Mesa", "s", "i", "Mesa", "d", "b", "l")
        UI.Run(Sub()
                   Dim main = Maps.Opened("Mesa")
                   UI.WhenModal(Sub(dialog)
                                    ' Setting SelectedItem stands in for the user's choice;
                                    ' Plantation becomes B_Plantation under ui\history\buildings.
                                    Global.Capybara.My.MyProject.Forms.BuildingChooser.Building_cmb.SelectedItem = "Plantation"
                                    UI.Click(dialog, "OK")
                                End Sub)
                   main.ChooseLoadImage_btn.PerformClick()
                   Assert.Equal("ui\history\buildings\B_Plantation", main.LoadImage_txt.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ThemesGiveTheBackgroundPath()
        Maps.Write("Tundra", "s", "i", "Tundra", "d", "b", "l")
        UI.Run(Sub()
                   Dim main = Maps.Opened("Tundra")
                   Dim themes As Global.Capybara.ThemeChooser = Global.Capybara.My.MyProject.Forms.ThemeChooser
                   Dim counts As New List(Of Integer)
                   ' choose builds one handler per theme: it sets the theme, notes how many images
                   ' the list then holds, picks one image and clicks OK.
                   Dim choose = Function(theme As String, image As String) As Action(Of Form)
                                    Return Sub(dialog)
                                               themes.Theme_cmb.SelectedItem = theme
                                               counts.Add(themes.Images_lbx.Items.Count)
                                               themes.Images_lbx.SelectedItem = image
                                               UI.Click(dialog, "OK")
                                           End Sub
                                End Function
                   UI.WhenModal(choose("Maps", "Great Plains"))
                   main.ChooseTheme_btn.PerformClick()
                   ' A Maps image is named in words: Great Plains becomes great_plains, used under
                   ' ui\random_map as the folder and as the file stem with _ss_01 appended.
                   Assert.Equal("ui\random_map\great_plains\great_plains_ss_01", main.Background_txt.Text)
                   UI.WhenModal(choose("SPC", "SPC_load_screen_07"))
                   main.ChooseTheme_btn.PerformClick()
                   ' An SPC image name is used as it stands under ui\singleplayer.
                   Assert.Equal("ui\singleplayer\SPC_load_screen_07", main.Background_txt.Text)
                   ' The image list is filled per theme, with 13 entries after Maps and 30 after
                   ' SPC.
                   Assert.Equal({13, 30}, counts)
               End Sub)
    End Sub

    <Fact>
    Public Sub SupportShowsEachSectionWithLineBreaks()
        Maps.Write("Swamp", "s", "i", "Swamp", "d", "b", "l")
        UI.Run(Sub()
                   Dim main = Maps.Opened("Swamp")
                   Dim support As Global.Capybara.Support_dlg = Global.Capybara.My.MyProject.Forms.Support_dlg
                   Dim texts As New List(Of String)
                   UI.WhenModal(Sub(dialog)
                                    ' Each section chosen in Section_cmb replaces the title and
                                    ' the text; only the first line of the text is kept for the
                                    ' comparison.
                                    For Each section As String In {"Welcome", "Field Explanation", "Popular Maps"}
                                        support.Section_cmb.SelectedItem = section
                                        texts.Add(support.Title_txt.Text & ": " & support.SupportDoc_txt.Lines(0))
                                    Next
                                    dialog.Close()
                                End Sub)
                   main.SupportDocsToolStripMenuItem.PerformClick()
                   Assert.Equal({"Welcome: Welcome to Capybara!",
                                 "Field Explanation: Display Name: the name of the map in the game's map list.",
                                 "Popular Maps: Capybara lists every .xml file in the random map folder, with its size in kB and the date it was last changed."}, texts)
                   ' With the help host out of reach, the dialog still opens and says so.
                   Dim proxy As Net.IWebProxy = Net.WebRequest.DefaultWebProxy
                   ' Pointing the process-wide default proxy at a local port makes the section
                   ' download fail, as the last assert expects.
                   Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:9")
                   Try
                       UI.WhenModal(Sub(dialog)
                                        texts.Add(support.SupportDoc_txt.Text)
                                        dialog.Close()
                                    End Sub)
                       main.SupportDocsToolStripMenuItem.PerformClick()
                   Finally
                       ' The proxy is restored in Finally, so later tests in the same run still
                       ' reach the help host even if the dialog handling throws.
                       Net.WebRequest.DefaultWebProxy = proxy
                   End Try
                   ' The failed section's text begins with this fixed phrase.
                   Assert.StartsWith("This section could not be loaded: ", texts.Last())
               End Sub)
    End Sub

End Class
