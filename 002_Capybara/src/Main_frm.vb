' Edits the XML description of one map: a map is picked in the SelectMap dialog, OpenFile copies
' the mapinfo attributes and the loadss child into the text boxes, and SaveFile writes them back
' to the same path. CurFileURL is the shared state: an empty value means no map is open, and
' saving, opening and deleting each check or reset it. When CodeConvert is set, line breaks become
' a literal \n on save and are turned back on open, so both directions depend on the same flag.
' Helper dialogs fill in the icon, load-image and background paths.
Imports System.IO
Imports System.Xml
Imports System.Media
Imports System.Text.Encoding
Public Class Main_frm
    ''' <summary>
    ''' CurFileURL is the full path of the open .xml, or "" when no map is open. CurShort is the
    ''' list text shown in the title bar and in prompts.
    ''' </summary>
    Public CurFileURL, CurShort As String
    Public ProgName As String = "Capybara 1.4"
    Public MyVer As Integer = 1000
    ''' <summary>
    ''' Read by both SaveFile and OpenFile, so it switches the \n conversion in both directions
    ''' together.
    ''' </summary>
    Public CodeConvert As Boolean = True
    Public HideSelection As Boolean = False
    Public Quote As String = ControlChars.Quote
    ''' <summary>
    ''' Written first on every save. StreamWriter's default encoding is UTF-8, which matches the
    ''' declared encoding.
    ''' </summary>
    Public XMLHead As String = "<?xml version = " & Quote & "1.0" & Quote & " encoding = " & Quote & "UTF-8" & Quote & "?>"

    ''' <summary>
    ''' Nothing is written unless the user answers Yes. With no map open, an error is shown instead.
    ''' </summary>
    Public Sub SaveSequence()
        If Not CurFileURL = "" Then
            If MsgBox("Are you sure you want to overwrite '" & CurShort & "'?", MsgBoxStyle.YesNo, "Save Changes?") = MsgBoxResult.Yes Then
                SaveFile()
            End If
        Else
            MsgBox("There is currently no map open.", MsgBoxStyle.Critical, "Save cannot be performed")
        End If
    End Sub
    ''' <summary>
    ''' Writes to CurFileURL without checking it, so callers must ensure a map is open.
    ''' StreamWriter("") throws.
    ''' </summary>
    Public Sub SaveFile()
        Dim DescriptionText As String
        Dim SummaryText As String
        If CodeConvert = True Then
            ' Line breaks (CRLF, or LF alone as a typed break may come) become a literal \n so
            ' multi-line text fits in one attribute value. For example, "A" CRLF "B" is saved as
            ' "A\nB". RestoreLineBreaks reverses this on open.
            SummaryText = Summary_txt.Text.Replace(vbCrLf, "\n").Replace(vbLf, "\n")
            DescriptionText = Description_txt.Text.Replace(vbCrLf, "\n").Replace(vbLf, "\n")
        Else
            SummaryText = Summary_txt.Text
            DescriptionText = Description_txt.Text
        End If
        ' This constructor replaces the existing file's contents rather than appending to them.
        Dim Write As New System.IO.StreamWriter(CurFileURL)
        ' Attributes are written in a fixed order (detailsText, imagepath, displayname,
        ' cannotReplace, loadDetailsText, loadBackground), and OpenFile checks names by position
        ' 0, 1, 2, 4 and 5. Reordering them here changes which casing OpenFile reads. Summary_txt
        ' goes to detailsText and Description_txt goes to loadDetailsText. Each value is escaped
        ' (& < > " ') so that the file stays well-formed XML.
        Write.Write(XMLHead & vbCrLf & "<mapinfo" & vbCrLf & "detailsText = " & Quote & System.Security.SecurityElement.Escape(SummaryText) & Quote & vbCrLf & "imagepath = " & Quote & System.Security.SecurityElement.Escape(IconSource_txt.Text) & Quote & vbCrLf & "displayname = " & Quote & System.Security.SecurityElement.Escape(DisplayName_txt.Text) & Quote & vbCrLf & "cannotReplace = " & Quote & Quote & vbCrLf & "loadDetailsText = " & Quote & System.Security.SecurityElement.Escape(DescriptionText) & Quote & vbCrLf & "loadBackground = " & Quote & System.Security.SecurityElement.Escape(Background_txt.Text) & Quote & ">" & vbCrLf & "<loadss>" & System.Security.SecurityElement.Escape(LoadImage_txt.Text) & "</loadss>" & vbCrLf & "</mapinfo>")
        Write.Close()
    End Sub
    ''' <summary>
    ''' Needs an item selected in SelectMap. Without one, SelectedItems(0) throws and the Catch
    ''' reports it. The file is read twice: once parsed for values, and once as raw text for the
    ''' name checks.
    ''' </summary>
    Public Sub OpenFile()
        Try
            Dim Doc As New XmlDocument
            Doc.Load(SelectMap.RMDir & "\" & SelectMap.Maps_lsv.SelectedItems(0).Text & ".xml")
            ' From here the fields take the new map's values, so no map is open until all of it has
            ' been read: a map that fails part way is saved over by neither the old nor the new path.
            CurFileURL = ""
            Me.Text = ProgName
            ' The raw text is used only to test whether an attribute name appears anywhere in the
            ' file, in either casing.
            Dim Reader As New StreamReader(SelectMap.RMDir & "\" & SelectMap.Maps_lsv.SelectedItems(0).Text & ".xml")
            Dim FileText As String = Reader.ReadToEnd
            Reader.Close()
            ' From the document node, this path matches only a root element named mapinfo.
            For Each Node As XmlNode In Doc.SelectNodes("mapinfo")
                ' The position check picks the casing. For example, if attribute 2 is
                ' "displayName", that name is read, and otherwise "displayname" is read. If
                ' neither is at hand, the lookup throws and lands in the Catch, so CurFileURL
                ' stays "".
                If FileText.Contains("displayName") Or FileText.Contains("displayname") Then
                    If Node.Attributes.Item(2).Name = "displayName" Then
                        DisplayName_txt.Text = Node.Attributes("displayName").Value
                    Else
                        DisplayName_txt.Text = Node.Attributes("displayname").Value
                    End If
                End If
                ' Position 3 (cannotReplace) is never read. A field whose attribute is absent is
                ' not cleared, so it keeps the previous map's text.
                If FileText.Contains("loadDetailsText") Or FileText.Contains("loaddetailstext") Then
                    If Node.Attributes.Item(4).Name = "loadDetailsText" Then
                        Description_txt.Text = Node.Attributes("loadDetailsText").Value
                    Else
                        Description_txt.Text = Node.Attributes("loaddetailstext").Value
                    End If
                End If
                If FileText.Contains("loadBackground") Or FileText.Contains("loadbackground") Then
                    If Node.Attributes.Item(5).Name = "loadBackground" Then
                        Background_txt.Text = Node.Attributes("loadBackground").Value
                    Else
                        Background_txt.Text = Node.Attributes("loadbackground").Value
                    End If
                End If
                If FileText.Contains("imagepath") Or FileText.Contains("imagePath") Then
                    If Node.Attributes.Item(1).Name = "imagepath" Then
                        IconSource_txt.Text = Node.Attributes("imagepath").Value
                    Else
                        IconSource_txt.Text = Node.Attributes("imagePath").Value
                    End If
                End If
                If FileText.Contains("detailsText") Or FileText.Contains("detailstext") Then
                    If Node.Attributes.Item(0).Name = "detailsText" Then
                        Summary_txt.Text = Node.Attributes("detailsText").Value
                    Else
                        Summary_txt.Text = Node.Attributes("detailstext").Value
                    End If
                End If
            Next
            ' Only the first loadss element is read.
            If FileText.Contains("<loadss>") Then
                Dim Source As System.Xml.XmlNodeList
                Source = Doc.GetElementsByTagName("loadss")
                LoadImage_txt.Text = Source(0).InnerText
            End If
            ' Runs after all fields are filled, so every \n read from the file becomes a line
            ' break.
            If CodeConvert = True Then RestoreLineBreaks()
            ' Set only after every read has succeeded, so a failed open leaves no path to save
            ' over.
            CurFileURL = SelectMap.RMDir & "\" & SelectMap.Maps_lsv.SelectedItems(0).Text & ".xml"
            CurShort = SelectMap.Maps_lsv.SelectedItems(0).Text
            Me.Text = ProgName & " - " & "[" & CurShort & "]"
        Catch ex As Exception
            ' Every exception, including one from a missing selection, gets this same message.
            MsgBox("This file is not an official AoE3 map file or may be opened in another program.", MsgBoxStyle.Critical, "Error Occured")
        End Try
    End Sub
    ''' <summary>
    ''' An open map is offered for saving first. If the picker is cancelled, the current map stays
    ''' open.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OpenToolStripMenuItem.Click, Open_ots.Click
        If Not CurFileURL = "" Then
            SaveSequence()
        End If
        Dim result As DialogResult = SelectMap.ShowDialog()
        If result = DialogResult.OK Then
            OpenFile()
        End If
    End Sub
    ''' <summary>
    ''' Reverses the save conversion. A backslash followed by n that was typed by the user also
    ''' becomes a break, so "A\nB" reopens as two lines.
    ''' </summary>
    Public Sub RestoreLineBreaks()
        Description_txt.Text = Description_txt.Text.Replace("\n", vbCrLf)
        Summary_txt.Text = Summary_txt.Text.Replace("\n", vbCrLf)
    End Sub

    ''' <summary>
    ''' An empty URL leaves the current icon path unchanged.
    ''' </summary>
    Private Sub ChooseIcon_btn_Click(sender As System.Object, e As System.EventArgs) Handles ChooseIcon_btn.Click
        Dim result As DialogResult = Icons.ShowDialog()
        If result = DialogResult.OK Then
            If Not Icons.URL_txt.Text = "" Then
                IconSource_txt.Text = Icons.URL_txt.Text
            End If
        End If
    End Sub
    ''' <summary>
    ''' Plays in the background, so the call returns before the sound ends.
    ''' </summary>
    Public Sub PlaySound(Loc)
        My.Computer.Audio.Play(Loc, AudioPlayMode.Background)
    End Sub
    ''' <summary>
    ''' A map must be chosen at startup. If the dialog is cancelled, End terminates the whole
    ''' application.
    ''' </summary>
    Private Sub Main_frm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim result As DialogResult = SelectMap.ShowDialog()
        If result = DialogResult.OK Then
            OpenFile()
        Else
            End
        End If
    End Sub
    Private Sub SaveToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SaveToolStripMenuItem.Click, Save_ots.Click
        SaveSequence()
    End Sub

    Private Sub ChooseLoadImage_btn_Click(sender As System.Object, e As System.EventArgs) Handles ChooseLoadImage_btn.Click
        Dim result As DialogResult = BuildingChooser.ShowDialog
        If result = DialogResult.OK Then
            ' Spaces become underscores. For example, "Town Center" gives
            ' "ui\history\buildings\B_Town_Center".
            LoadImage_txt.Text = "ui\history\buildings\B_" & BuildingChooser.Building_cmb.SelectedItem.ToString.Replace(" ", "_")
        End If
    End Sub
    Private Sub ChooseTheme_btn_Click(sender As System.Object, e As System.EventArgs) Handles ChooseTheme_btn.Click
        Dim result As DialogResult = ThemeChooser.ShowDialog
        If result = DialogResult.OK Then
            ' For the "Maps" theme the name is lower-cased and used twice: "Great Plains" gives
            ' "ui\random_map\great_plains\great_plains_ss_01". Other themes give
            ' "ui\singleplayer\Great_Plains" with the casing kept.
            Dim Theme As String = ThemeChooser.Images_lbx.SelectedItem.ToString.Replace(" ", "_")
            If ThemeChooser.Theme_cmb.SelectedItem = "Maps" Then
                Background_txt.Text = "ui\random_map\" & Theme.ToLower & "\" & Theme.ToLower & "_ss_01"
            Else
                Background_txt.Text = "ui\singleplayer\" & Theme
            End If
        End If
    End Sub
    ''' <summary>
    ''' End exits at once, without any save prompt.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    ''' <summary>
    ''' Empties all six text fields. The deletion handler calls it once the map is gone.
    ''' </summary>
    Public Sub ClearFields()
        DisplayName_txt.Clear()
        Description_txt.Clear()
        LoadImage_txt.Clear()
        Background_txt.Clear()
        IconSource_txt.Clear()
        Summary_txt.Clear()
    End Sub
    ''' <summary>
    ''' Deletes without asking for confirmation. If no map is open, FileInfo("") throws and the
    ''' Catch reports it.
    ''' </summary>
    Private Sub Delete_pic_Click(sender As System.Object, e As System.EventArgs) Handles Delete_pic.Click
        Try
            ' Every ".xml" in the path is replaced, so the .xs path is derived from the whole
            ' string. FileInfo.Delete does not throw for a missing file, so the fields are cleared
            ' even without an .xs file. Any other failure is reported and leaves the map open.
            Dim del_rms As New FileInfo(CurFileURL.Replace(".xml", ".xs"))
            ' For example, "C:\maps\Foo.xml" pairs with "C:\maps\Foo.xs". The .xs file is deleted
            ' first.
            Dim del_xml As New FileInfo(CurFileURL)
            del_rms.Delete()
            del_xml.Delete()
            CurFileURL = ""
            CurShort = ""
            Me.Text = ProgName
            ClearFields()
            MsgBox("Map successfully trashed!", MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "Success")
        Catch ex As Exception
            MsgBox("The map could not be deleted: " & ex.Message, MsgBoxStyle.Critical, "Error Occured")
        End Try
    End Sub

    ''' <summary>
    ''' The address is handed to the shell, which opens it with the default browser.
    ''' </summary>
    Public Sub DoOffer()
        Process.Start("http://www.hosting-offer.example")
    End Sub
    Private Sub WebHostingOfferToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles WebHostingOfferToolStripMenuItem.Click
        DoOffer()
    End Sub
    Private Sub ViewPopularMapsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ViewPopularMapsToolStripMenuItem.Click
        Process.Start("http://www.mapshare.example/maps")
    End Sub
    ''' <summary>
    ''' Modal: the main form is blocked until the support dialog closes.
    ''' </summary>
    Private Sub SupportDocsToolStripMenuItem_Click(sender As System.Object, e As EventArgs) Handles SupportDocsToolStripMenuItem.Click
        Support_dlg.ShowDialog()
    End Sub
End Class
