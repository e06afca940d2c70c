Imports System.IO
Imports Xunit

''' <summary>
''' Checks the editing side of the main form: syntax colours, snippet menu items, saving and opening
''' script files, the unsaved-change prompt, Edit menu commands and the pointer coordinates label.
''' Each test starts from Editor.Fresh on the shared form and works through menu items and form
''' members rather than running scripts. Modal windows such as the open dialog and the save prompt
''' are answered through UI.WhenModal, which is registered before the click that opens them.
''' </summary>
Public Class EditorTests

    ''' <summary>
    ''' The word stays selected afterwards, so a caller can also read SelectionFont for the same
    ''' word.
    ''' </summary>
    Private Shared Function ColourAt(ByVal form As Global.Ethaba.Ethaba, ByVal word As String) As Color
        form.Code_rtf.Select(form.Code_rtf.Text.IndexOf(word), word.Length)
        Return form.Code_rtf.SelectionColor
    End Function

    <Fact>
    Public Sub HighlightingColoursEachKindOfWord()
        UI.Run(Sub()
                   ' The script holds one word of each highlighted kind on three lines, plus the
                   ' plain word "plain" as a control.
                   Dim form = Editor.Fresh("DoKeys(kEnter) #RanNumb#" & vbLf & "\\ note" & vbLf & "<STOP> plain")
                   form.Code_rtf.Select(form.Code_rtf.TextLength, 0)
                   ' Inserting an empty string at the end leaves the text unchanged; the
                   ' assertions below expect each kind of word to be coloured after this call.
                   form.InsertText("")
                   Assert.Equal(form.HighlightColour, ColourAt(form, "DoKeys"))
                   Assert.Equal(form.KeyColour, ColourAt(form, "kEnter"))
                   Assert.Equal(form.VarColour, ColourAt(form, "#RanNumb#"))
                   Assert.Equal(form.CommentColour, ColourAt(form, "\\"))
                   Assert.Equal(form.SubColour, ColourAt(form, "<STOP>"))
                   ' SelectionFont still refers to "<STOP>", selected by the call just above,
                   ' which is bold as well as coloured.
                   Assert.True(form.Code_rtf.SelectionFont.Bold)
                   Assert.Equal(Color.Black, ColourAt(form, "plain"))
                   Assert.False(form.Code_rtf.SelectionFont.Bold)
               End Sub)
    End Sub

    <Fact>
    Public Sub SnippetsGoInAtTheCaret()
        UI.Run(Sub()
                   Dim form = Editor.Fresh("")
                   ' Each item is tried on the text "[]" with the caret between the brackets, so
                   ' the result shows both what the item inserts and where it goes.
                   Dim insert = Sub(item As ToolStripItem, text As String)
                                    form.Code_rtf.Text = "[]"
                                    form.Code_rtf.Select(1, 0)
                                    item.PerformClick()
                                    Assert.Equal("[" & text & "]", form.Code_rtf.Text)
                                End Sub
                   insert(form.WaitToolStripMenuItem, "DoWait(1000)")
                   insert(form.EnterToolStripMenuItem, "DoKeys(kEnter)")
                   insert(form.BackspaceToolStripMenuItem, "DoKeys(kBksc)")
                   insert(form.HomeToolStripMenuItem, "DoKeys(kHome)")
                   insert(form.MoveMouseToolStripMenuItem, "MovCur(0,0)")
                   insert(form.StopTheScriptToolStripMenuItem, "<STOP>")
                   insert(form.DateAndTimeToolStripMenuItem, "#DatTime#")
                   insert(form.RandomNumberToolStripMenuItem, "#RanNumb#")
                   insert(form.UserNameToolStripMenuItem, "#UserName#")
                   insert(form.ClipboardToolStripMenuItem, "#Clipboard#")
                   ' The pointer is moved first because both items below insert its current
                   ' position, 321,123.
                   form.SetCursorPos(321, 123)
                   insert(form.InsertCoordsToolStripMenuItem, "321,123")
                   insert(form.LeftClickToolStripMenuItem, "LClick(321,123)")
                   form.Code_rtf.Text = "[]"
                   form.Code_rtf.Select(1, 0)
                   form.Functions_cmb.SelectedItem = "F5"
                   ' Choosing an item in the combo box inserts it when the drop-down closes, so
                   ' the protected OnDropDownClosed is called through reflection.
                   GetType(ToolStripComboBox).GetMethod("OnDropDownClosed", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.Functions_cmb, {EventArgs.Empty})
                   Assert.Equal("[DoKeys(F5)]", form.Code_rtf.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveWritesTheScriptAndOpenReadsItBack()
        ' A fresh unique name keeps this file apart from any other run.
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".escr")
        UI.Run(Sub()
                   Dim form = Editor.Fresh("DoWait(500)")
                   form.ThisFile = file
                   form.SaveToolStripMenuItem.PerformClick()
                   ' The file is saved as rich text, not as plain script text.
                   Assert.StartsWith("{\rtf", IO.File.ReadAllText(file))
                   ' Marking the current text as saved lets New proceed without a save prompt.
                   form.CodeWhenSaved = form.Code_rtf.Rtf
                   form.NewToolStripMenuItem.PerformClick()
                   Assert.Equal(form.CodeHeader, form.Code_rtf.Text)
                   ' With no file open, the window title is just the program name.
                   Assert.Equal(form.AppName, form.Text)
                   form.OpenCode_ofd.FileName = file
                   ' The file name is set on the dialog beforehand, so answering with Open loads
                   ' that file.
                   UI.WhenModal(Sub(dialog) UI.Click(dialog, "Open"))
                   form.OpenToolStripMenuItem.PerformClick()
                   Assert.Equal("DoWait(500)", form.Code_rtf.Text.TrimEnd(ChrW(10)))
                   ' With a file open, the title is the program name followed by the path in
                   ' brackets.
                   Assert.Equal(form.AppName & " - [" & file & "]", form.Text)
                   ' A file that is not a script fails to open, and Save still writes to the script.
                   Dim other As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".escr")
                   ' Text that opens like rich text but cannot be read as such.
                   Dim damaged As String = "{\rtf1 \'zz}"
                   IO.File.WriteAllText(other, damaged)
                   ' Marking the text as saved again keeps the open from asking to save first.
                   form.CodeWhenSaved = form.Code_rtf.Rtf
                   form.OpenCode_ofd.FileName = other
                   UI.WhenModal(Sub(dialog) UI.Click(dialog, "Open"))
                   ' Loading the damaged file throws out of the menu click, and the current file
                   ' is expected to stay as it was.
                   Assert.ThrowsAny(Of Exception)(Sub() form.OpenToolStripMenuItem.PerformClick())
                   Assert.Equal(file, form.ThisFile)
                   form.SaveToolStripMenuItem.PerformClick()
                   ' Save still writes to the earlier file, so the damaged file keeps its exact
                   ' contents.
                   Assert.Equal(damaged, IO.File.ReadAllText(other))
               End Sub)
    End Sub

    <Fact>
    Public Sub AnUnsavedChangeIsNoticed()
        Dim file As String = Path.GetTempFileName()
        UI.Run(Sub()
                   Dim form = Editor.Fresh()
                   form.ThisFile = file
                   ' The appended line makes the text differ from what was last saved, which New
                   ' must notice.
                   form.Code_rtf.AppendText(vbLf & "DoWait(5)")
                   Dim asked As New List(Of String)
                   ' Answering Yes to the prompt chooses to save before the new script replaces
                   ' the text.
                   UI.WhenModal(UI.Answer("Yes", asked))
                   form.NewToolStripMenuItem.PerformClick()
                   ' Exactly one window opened, the save prompt.
                   Assert.Single(asked)
                   ' The change reached the file before New put the header text back.
                   Assert.Contains("DoWait(5)", IO.File.ReadAllText(file))
                   Assert.Equal(form.CodeHeader, form.Code_rtf.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub EditCommandsActOnTheEditor()
        UI.Run(Sub()
                   Dim form = Editor.Fresh("abc")
                   form.SelectAllToolStripMenuItem.PerformClick()
                   Assert.Equal(3, form.Code_rtf.SelectionLength)
                   form.CopyToolStripMenuItem.PerformClick()
                   ' Copy puts the selected text, all three characters, on the clipboard.
                   Assert.Equal("abc", Clipboard.GetText())
                   form.CutToolStripMenuItem.PerformClick()
                   ' Cut empties the editor, and Undo and Redo then move between "abc" and the
                   ' empty text.
                   Assert.Equal("", form.Code_rtf.Text)
                   form.UndoToolStripMenuItem.PerformClick()
                   Assert.Equal("abc", form.Code_rtf.Text)
                   form.RedoToolStripMenuItem.PerformClick()
                   Assert.Equal("", form.Code_rtf.Text)
                   form.PasteToolStripMenuItem.PerformClick()
                   ' TrimEnd allows for a trailing line feed after the pasted text.
                   Assert.Equal("abc", form.Code_rtf.Text.TrimEnd(ChrW(10)))
               End Sub)
    End Sub

    <Fact>
    Public Sub TheCoordinatesLabelFollowsThePointer()
        UI.Run(Sub()
                   Dim form = Editor.Fresh()
                   form.SetCursorPos(300, 400)
                   ' The label updates only while messages are pumped, and shows the position as
                   ' "x, y".
                   Assert.True(UI.Pump(Function() form.Coords_lbl.Text = "300, 400"))
               End Sub)
    End Sub

End Class
