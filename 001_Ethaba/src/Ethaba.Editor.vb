' Turns a rich text box into an editor for a line-based automation script, and runs that script
' one line per timer tick. Highlighting colours known keywords by category, and SRefreshHighlights
' or RefreshHighlights choose whether it runs. ProRun and ProStop switch between editing and
' running through Running, CurrentLine, LineCount and the debug pane. ProStop is called from every
' file action before it touches the text. Open, save and new all go through CloseCurDoc, which
' compares the current RTF with the CodeWhenSaved snapshot to decide whether to offer a save.
' ThisFile holds the current path, and an empty value means the script has no name yet.
Imports System.IO
Imports System.Runtime.InteropServices 'Allows interatcions with the mouse

Partial Public Class Ethaba
    Inherits System.Windows.Forms.Form

    'DECLARE OUR VARIABES
    '---------------------------------------------------------


    'ADDING VARIABLES FOR MOUSE PROGRAMMING
    '------------------------------------------

    'WRITE MESSAGE TO FILE
    '------------------------------------------------------------
    Sub Write(ByVal URL As String, ByVal Content As String)
        ' Creates or overwrites the file at URL with Content unchanged; every caller passes
        ' Code_rtf.Rtf, so saved scripts contain RTF markup rather than plain text.
        Dim fs As New IO.StreamWriter(URL)
        fs.Write(Content)
        fs.Close()
    End Sub

    'CLOSING THE FORM DOES THE EXIT BUTTON
    '------------------------------------------
    Private Sub Ethaba_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing the window goes through the exit handler, which offers a save and then calls
        ' End, so the process stops there whether the user answers Yes or No.
        ExitToolStripMenuItem_Click(ExitToolStripMenuItem, e)
    End Sub

    'SETUP APP WHEN LOADED
    '------------------------------------------
    Private Sub Ethaba_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Code_rtf.Text = CodeHeader
        HighlightKeywords()
        Code_rtf.DeselectAll()
        Code_rtf.Select(Code_rtf.Text.Length, 0)
        ' The snapshot is taken after highlighting and caret placement, because colouring changes
        ' the Rtf; an untouched header therefore counts as unchanged.
        CodeWhenSaved = Code_rtf.Rtf
        ' Needs Functions_cmb to have at least one item, or setting index 0 throws.
        Functions_cmb.SelectedIndex = 0
        ' The shortcut text is read from the menu item, so the tooltip follows whatever key that
        ' item is given.
        Coords_lbl.ToolTipText = "Mouse co-ordinates, X and Y respectively, press " & InsertCoordsToolStripMenuItem.ShortcutKeyDisplayString & " to insert."
    End Sub


    'HIGHLIGHT KEYWORDS IN CODE
    '----------------------------------------------------------------------------------------------------------------------
    Sub HighlightKeywords()
        ' Each list is a category with its own colour, painted in the order functions, comments,
        ' keys, variables, subs; where matches overlap, the later loop's colour and font win.
        Dim Functions As New List(Of String)
        Functions.Add(FunWait)
        Functions.Add(FunRClick)
        Functions.Add(FunLClick)
        Functions.Add(FunType)
        Functions.Add(FunURL)
        Functions.Add(FunOpen)
        Functions.Add(FunDelDir)
        Functions.Add(FunDelObj)
        Functions.Add(FunCreDir)
        Functions.Add(FunMovCur)
        Functions.Add(FunKeys)
        Functions.Add(FunClip)
        Functions.Add(FunDrag)
        Functions.Add(FunNotClipCon)
        Functions.Add(FunClipCon)
        Functions.Add(FunNotClip)
        Functions.Add(FunDoCopy)
        Functions.Add(FunDoPaste)
        Functions.Add(FunPlaySound)

        Dim Comments As New List(Of String)
        Comments.Add(CommentsMarker)

        Dim Subs As New List(Of String)
        Subs.Add(SubStop)

        Dim Variables As New List(Of String)
        Variables.Add(VarTime)
        Variables.Add(VarNum)
        Variables.Add(VarUser)
        Variables.Add(VarClip)

        Dim Keys As New List(Of String)

        Keys.Add(KeyEnter)
        Keys.Add(KeyDelete)
        Keys.Add(KeyPrint)
        Keys.Add(KeyEscape)
        Keys.Add(KeyEnd)
        Keys.Add(KeyBackspace)
        Keys.Add(KeyHome)
        Keys.Add(KeyArLeft)
        Keys.Add(KeyArRight)
        Keys.Add(KeyArDown)
        Keys.Add(KeyArUp)
        Keys.Add(KeyCaps)
        Keys.Add(KeyBreak)
        Keys.Add(KeyPageDn)
        Keys.Add(KeyPageUp)
        Keys.Add(KeyF1)
        Keys.Add(KeyF2)
        Keys.Add(KeyF3)
        Keys.Add(KeyF4)
        Keys.Add(KeyF5)
        Keys.Add(KeyF6)
        Keys.Add(KeyF7)
        Keys.Add(KeyF8)
        Keys.Add(KeyF9)
        Keys.Add(KeyF10)
        Keys.Add(KeyF11)
        Keys.Add(KeyF12)

        ' With no text the whole pass is skipped and the caret is left where it is.
        If Code_rtf.Text.Length > 0 Then
            ' Each Select below moves the caret, so its position is saved here and restored at the
            ' end.
            Dim PrevPos = Code_rtf.SelectionStart

            ' Everything is reset to black and the normal font first, so text that no longer
            ' matches a keyword after an edit loses its old colour.
            Code_rtf.Select(0, Code_rtf.Text.Length)
            Code_rtf.SelectionColor = Color.Black
            Code_rtf.SelectionFont = NormFont

            For Each Func As String In Functions
                Dim B = 0
                Do Until B < 0
                    ' Both sides are upper-cased, so matching ignores case, and any substring
                    ' matches, including one inside a longer word. For a 4-letter keyword found at
                    ' 0 and 10: the search from 0 returns 0 and B becomes 1, the search from 1
                    ' returns 10 and B becomes 11, then it returns -1 and the loop ends.
                    B = Code_rtf.Text.ToUpper.IndexOf(Func.ToUpper, B)
                    If B < 0 Then Exit Do
                    Code_rtf.Select(B, Func.Length)
                    Code_rtf.SelectionColor = HighlightColour
                    Code_rtf.SelectionFont = NormFont
                    ' Stepping one character instead of the keyword's length also finds
                    ' overlapping occurrences and still ensures the search moves forward.
                    B += 1
                Loop
            Next

            For Each Comment As String In Comments
                Dim B = 0
                Do Until B < 0
                    B = Code_rtf.Text.ToUpper.IndexOf(Comment.ToUpper, B)
                    If B < 0 Then Exit Do
                    ' Only the marker itself is coloured, not the rest of the line after it.
                    Code_rtf.Select(B, Comment.Length)
                    Code_rtf.SelectionColor = CommentColour
                    Code_rtf.SelectionFont = NormFont
                    B += 1
                Loop
            Next

            For Each Key As String In Keys
                Dim B = 0
                Do Until B < 0
                    B = Code_rtf.Text.ToUpper.IndexOf(Key.ToUpper, B)
                    If B < 0 Then Exit Do
                    Code_rtf.Select(B, Key.Length)
                    Code_rtf.SelectionColor = KeyColour
                    Code_rtf.SelectionFont = NormFont
                    B += 1
                Loop
            Next

            For Each Var As String In Variables
                Dim B = 0
                Do Until B < 0
                    B = Code_rtf.Text.ToUpper.IndexOf(Var.ToUpper, B)
                    If B < 0 Then Exit Do
                    Code_rtf.Select(B, Var.Length)
                    Code_rtf.SelectionColor = VarColour
                    Code_rtf.SelectionFont = NormFont
                    B += 1
                Loop
            Next

            For Each S As String In Subs
                Dim B = 0
                Do Until B < 0
                    B = Code_rtf.Text.ToUpper.IndexOf(S.ToUpper, B)
                    If B < 0 Then Exit Do
                    Code_rtf.Select(B, S.Length)
                    Code_rtf.SelectionColor = SubColour
                    ' Subs also get SubFont, unlike the other categories, which stay in NormFont.
                    Code_rtf.SelectionFont = SubFont
                    B += 1
                Loop
            Next

            Code_rtf.DeselectAll()
            Code_rtf.SelectionStart = PrevPos
        End If
    End Sub

    'Highightborder
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub Code_rtf_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Code_rtf.KeyDown
        ' Colours are refreshed only on Shift and Enter, so after other keystrokes they stay stale
        ' until one of these is pressed; with HighlightAlways off, RefreshHighlights does nothing.
        If e.KeyCode = Keys.ShiftKey Then
            RefreshHighlights()
        End If

        ' Highlights are refreshed at the end of each line.
        If e.KeyCode = Keys.Enter Then
            RefreshHighlights()
        End If
    End Sub

    'WRITE TO DEBUG TEXTBOX
    '----------------------------------------------------------------------------------------------------------------------
    Sub WriteDebug(ByVal Info As String)
        ' Every message is added after a newline, so the first line of the box is blank, and the
        ' whole history is written back to the box on each call.
        DebugHistory = DebugHistory & vbNewLine & Info
        Debug_txt.Text = DebugHistory
    End Sub

    'CLEAR THE DEBUG TEXTBOX
    '----------------------------------------------------------------------------------------------------------------------
    Sub ClearDebug()
        DebugHistory = ""
        Debug_txt.Clear()
    End Sub


    'SHOW DEBUG WINDOW
    '----------------------------------------------------------------------------------------------------------------------
    Sub ProRun()
        ' Running first blocks a second ProRun from the play button, and the disabled editor keeps
        ' the lines fixed while CurrentLine walks through them.
        DebugHistory = ""

        PlayStop_pic.Image = My.Resources.StopButton
        PlayStop_pic.ToolTipText = "Stop (F5)"
        Running = True
        ' Keeps the editor on top while the script clicks and types into other windows.
        Me.TopMost = True
        Code_rtf.Enabled = False

        CurrentLine = 0
        LineCount = Code_rtf.Lines.Count
        ' The first tick uses whatever Interval the timer already has; ReadingRate applies from
        ' the tick handler onwards.
        Compile_tmr.Start()

        WriteDebug("Starting script...")
        Debug_txt.Show()
        ' The editor shrinks once per run, and ProStop's Running guard gives the height back
        ' exactly once.
        Code_rtf.Height -= Debug_txt.Height
        RefreshHighlights()
    End Sub

    'STOP EXECUTIONN
    '----------------------------------------------------------------------------------------------------------------------
    Sub ProStop()
        ' The editor gets the pane's height back only from a run that took it.
        If Running Then Code_rtf.Height += Debug_txt.Height
        PlayStop_pic.Image = My.Resources.PlayButton
        PlayStop_pic.ToolTipText = "Run (F5)"
        Running = False
        Code_rtf.Enabled = True
        Compile_tmr.Stop()

        ' Output from the finished run is discarded, so each run starts with an empty debug pane.
        ClearDebug()

        Me.TopMost = False
        Debug_txt.Hide()
    End Sub

    'PLAY/STOP BUTTON
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub PlayStop_pic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayStop_pic.Click, StartStopToolStripMenuItem.Click
        If Not Running Then
            ' Runs only when CheckCode returns True; otherwise the error is shown and no state
            ' changes.
            If CheckCode() = True Then
                ProRun()
            Else
                MsgBox("ERROR: There must be more than one line of code!", MsgBoxStyle.Critical)
            End If
        Else
            ProStop()
        End If
    End Sub

    'SAVE MESSAGE
    '------------------------------------------------------------
    Sub SaveMessage()
        MsgBox("Code successfully saved!", MsgBoxStyle.Exclamation)
    End Sub

    'DOES OPEN BUTTON
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click, Open_pic.Click
        ' Any unsaved changes are offered for saving first; cancelling the open dialog afterwards
        ' leaves the current text in place.
        CloseCurDoc()
        OpenCode()

    End Sub

    'DOES SAVE AS BUTTON
    '-----------------------------------------------------------------------------------------------------------------
    Sub SaveDialog()
        ' Cancelling the dialog leaves ThisFile, the title and the snapshot as they were, so an
        ' untitled script stays untitled.
        ProStop()
        If SaveCode_sfd.ShowDialog = Windows.Forms.DialogResult.OK Then
            If Not SaveCode_sfd.FileName = "" Then
                ThisFile = SaveCode_sfd.FileName
                Write(ThisFile, Code_rtf.Rtf)
                Me.Text = AppName & " - [" & ThisFile & "]"
                CodeWhenSaved = Code_rtf.Rtf
            End If
        End If
    End Sub


    'DOES OPEN CODE BUTTON
    '-----------------------------------------------------------------------------------------------------------------
    Sub OpenCode()
        ProStop()
        If OpenCode_ofd.ShowDialog = Windows.Forms.DialogResult.OK Then
            If Not OpenCode_ofd.FileName = "" Then
                Dim fs As New IO.StreamReader(OpenCode_ofd.FileName)
                ' Setting Rtf throws ArgumentException if the file is not valid RTF. Files are
                ' saved by Write as RTF, not plain text. The file is closed either way, and
                ' ThisFile changes only once the file has loaded, so a later save cannot write
                ' over the file that failed.
                Try
                    Code_rtf.Rtf = fs.ReadToEnd
                Finally
                    fs.Close()
                End Try
                ThisFile = OpenCode_ofd.FileName
                Me.Text = AppName & " - [" & ThisFile & "]"
                CodeWhenSaved = Code_rtf.Rtf
                ' When highlighting is off, this turns all loaded text black, so colours stored in
                ' the file are not kept on screen.
                SRefreshHighlights()
            End If
        End If
    End Sub

    'DOES EXIT BUTTON
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' End stops the application at once, after CloseCurDoc has had its chance to save.
        CloseCurDoc()
        End

    End Sub

    'REFRESH TEXT HIGHLIGHTS
    '-----------------------------------------------------------------------------------------------------------------

    Sub SRefreshHighlights()
        ' Unlike RefreshHighlights, this version also strips colour when highlighting is off,
        ' which is why loading and New use it.
        If HighlightAlways Then
            HighlightKeywords()
            Code_rtf.DeselectAll()
        Else
            Code_rtf.SelectAll()
            Code_rtf.SelectionColor = Color.Black
            Code_rtf.DeselectAll()

        End If

    End Sub

    Sub RefreshHighlights()
        If HighlightAlways Then
            HighlightKeywords()
            Code_rtf.DeselectAll()

        Else
            Exit Sub
        End If

    End Sub

    Sub CloseCurDoc()
        ProStop()
        ' The comparison covers the full RTF string, so a change in colour alone also counts as
        ' unsaved.
        If Not CodeWhenSaved = Code_rtf.Rtf Then
            Dim Response = MsgBox("Would you like to save changes?", MsgBoxStyle.YesNo)
            If Response = MsgBoxResult.Yes Then
                If ThisFile = "" Then
                    ' If the save dialog is cancelled, nothing is written and the caller carries
                    ' on as if the answer were No.
                    SaveDialog()
                Else
                    ' CodeWhenSaved is not updated here; each caller goes on to replace the text
                    ' or end the app.
                    Write(ThisFile, Code_rtf.Rtf)
                End If
            End If
        End If

    End Sub

    'FILE NEW BUTTON CLICKED
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click, New_pic.Click

        CloseCurDoc()
        ' Clearing the path makes the next save from CloseCurDoc open the save dialog instead of
        ' writing over the previous file.
        ThisFile = ""
        Code_rtf.Text = CodeHeader
        SRefreshHighlights()
        Code_rtf.DeselectAll()
        Code_rtf.Select(Code_rtf.Text.Length, 0)
        Me.Text = AppName
        CodeWhenSaved = Code_rtf.Rtf
        ' Running is already False after CloseCurDoc, so this only resets the controls and does
        ' not resize the editor.
        ProStop()

    End Sub

    'IF USER PRESSES UNDO
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub UndoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem.Click, Undo_tsm.Click
        Code_rtf.Undo()
    End Sub

    'IF USER PRESSES REDO
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub RedoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedoToolStripMenuItem.Click, Redo_tsm.Click
        Code_rtf.Redo()
    End Sub

    'IF USER PRESSES CUT
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub Cut_pic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click, Cut_pic.Click, Cut_tsm.Click
        Code_rtf.Cut()
    End Sub

    'IF USER PRESSES COPY
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub Copy_pic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click, Copy_pic.Click, Copy_tsm.Click
        Code_rtf.Copy()
    End Sub

    'IF USER PRESSES PASTE
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub Paste_pic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click, Paste_pic.Click, Paste_tsm.Click
        Code_rtf.Paste()
    End Sub

    'IF USER PRESSES "Selecct All"
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click, SelectAll_tsm.Click
        Code_rtf.SelectAll()
    End Sub

    'IF THE TIMER TICKS THEN THE CO-ORDINATES GET UPDATED
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub Coords_tmr_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Coords_tmr.Tick
        ' Shows screen coordinates, the same space SetCursorPos uses, so the values shown can be
        ' put straight into a script.
        Coords_lbl.Text = Cursor.Position.X & ", " & Cursor.Position.Y

    End Sub


    'MAIN COMPILER TIMER
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub Compile_tmr_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Compile_tmr.Tick
        ' Setting Interval on every tick means a change to ReadingRate takes effect from the next
        ' tick.
        Compile_tmr.Interval = ReadingRate
        ' CurrentLine has to stay below the number of lines. LineCount is taken when the run starts,
        ' and the editor is disabled while running so the line count cannot change underneath it.
        TheText = Code_rtf.Lines(CurrentLine)
        ActOnGivenText(TheText)

        ' If ActOnGivenText leaves IsAdv False, the same line runs again on the next tick.
        ' Otherwise lines wrap: with LineCount 3, CurrentLine goes 0, 1, 2, 0, so the script loops
        ' until it is stopped.
        If IsAdv = True Then
            If Not (CurrentLine = LineCount - 1) Then
                CurrentLine += 1
            Else
                CurrentLine = 0
            End If
        End If

        ' Resetting IsAdv on every tick means a line repeats only while ActOnGivenText keeps
        ' clearing it.
        IsAdv = True
    End Sub

    'MOUSE CLICKING
    '-----------------------------------------------------------------------------------------------------------------------
    Public Sub MouseClicker(ByVal Button As String, ByVal X As Integer, ByVal Y As Integer)
        ' The cursor is moved first and the events carry no coordinates, so the click lands at X,
        ' Y; any Button other than "Left" or "Right" only moves the cursor.
        SetCursorPos(X, Y)
        Select Case Button
            Case "Left"
                ' A left down and then a left up make one full click at the cursor.
                mouse_event(MOUSEEVENTF_LEFTDOWN, 0, 0, 0, 0)
                mouse_event(MOUSEEVENTF_LEFTUP, 0, 0, 0, 0)

            Case "Right"
                mouse_event(MOUSEEVENTF_RIGHTDOWN, 0, 0, 0, 0)
                mouse_event(MOUSEEVENTF_RIGHTUP, 0, 0, 0, 0)
        End Select
    End Sub

    ' REPLACES THE VARIABLES WITH THEIR VALUES
    '-----------------------------------------------------------------------------------------------------------------------------------
    Function ReplaceVariables(ByVal input As String)

        Dim dataOb As IDataObject = Clipboard.GetDataObject ' Copys from proper place
        ' VarNum becomes the current tick count, a number that grows on each call; VarTime becomes
        ' Now in its default string form; VarUser becomes the logged-in user name. String.Replace
        ' matches case exactly, unlike highlighting, so a placeholder typed in other letter case
        ' is coloured but not replaced.
        Dim FirstReplace = input.Replace(VarNum, CStr(Now.Ticks)).Replace(VarTime, CStr(Now)).Replace(VarUser, SystemInformation.UserName)
        ' Without text on the clipboard, the VarClip placeholder stays in the line literally. An
        ' empty clipboard gives no data object at all.
        If dataOb IsNot Nothing AndAlso dataOb.GetDataPresent(DataFormats.Text) Then
            Return FirstReplace.Replace(VarClip, CStr(dataOb.GetData(DataFormats.Text)))
        Else
            Return FirstReplace
        End If

    End Function
End Class
