' Runs a user's script one line at a time against the desktop, and lets the editor insert
' ready-made command lines. ActOnGivenText looks for a known command word near the start of a
' line. It strips that word and its parentheses to get the argument, then types keys, moves or
' clicks the mouse, opens, creates or deletes paths, plays a sound, or tests the clipboard. It
' shares CurrentLine, LineCount, TheText, Code_rtf, IsAdv and Compile_tmr with the rest of the
' form: comment and unknown lines advance CurrentLine and recurse, Wait lines change Compile_tmr's
' interval, and clipboard tests set IsAdv before restarting Compile_tmr. The menu handlers build
' the same "Word(args)" forms that the parser splits, so the two sides must agree on words and
' layout. CheckCode gives a rough test of the editor text, and the Options handler moves settings
' into a dialog and back.
Partial Public Class Ethaba
    Inherits System.Windows.Forms.Form

#Region "Variables"

    'Settings

    'Functions:

    'Other Common Variables:

    'Variables:

    'Other:
    'Keys:

#End Region

    'Importing dll files to script the mouse.


#Region "Doing It"

    'This sub is pretty much what the entire program is based around. 
    'ActOnGivenText(Command As String) will look at a mixture of variables and
    'functions, and depending on what it is, it will either carry out whatever
    'it has to (i.e. typing in a message), or it will store information stored in
    'a variable and output it (i.e. getting the date and time, expecting the
    'value back).
    Sub ActOnGivenText(ByVal Command As String, Optional ByVal Skipped As Integer = 0)

        ' The Try covers the whole dispatch, so a bad number, a missing coordinate or a file error
        ' inside any branch ends only this line's action and is reported by the Catch below.
        Try
            'If the line chosen isn't blank, but has text on it...
            If Not Command.Length = 0 Then

                'If the command contains a comment marker or command line...
                Dim ActionWord As String = Command.Substring(0, Math.Min(CharacterIncount, Command.Length))
                ' Only the first CharacterIncount characters are tested, so a command name longer
                ' than CharacterIncount can never match, and it must start within that span. A
                ' shorter line is tested whole.
                If ActionWord.Contains(CommentsMarker) Then
                    ' Comment lines are skipped at once instead of waiting for a timer tick.
                    ' CurrentLine moves to the next line and wraps to 0 after the last; e.g. with
                    ' LineCount = 5 and CurrentLine = 4 the next line is 0. That line runs in this
                    ' same call, unless Skipped shows that every line has been passed over already:
                    ' then nothing in the script runs, and the tick ends.
                    If Not CurrentLine = LineCount - 1 Then
                        CurrentLine = CurrentLine + 1
                    Else
                        CurrentLine = 0
                    End If
                    ' TheText is set to the line about to run, so the shared text always matches
                    ' CurrentLine after a skip.
                    TheText = Code_rtf.Lines(CurrentLine)
                    ' With LineCount = 5, the calls run with Skipped 0, 1, 2, 3 and 4, and only
                    ' the first four recurse, so at most five calls are nested, one per line. With
                    ' LineCount = 1 there is never any recursion.
                    If Skipped < LineCount - 1 Then ActOnGivenText(TheText, Skipped + 1)
                    '''''''''''''''''''''''''
                ElseIf ActionWord.Contains(FunWait) Or ActionWord.Contains(FunWait.ToLower) Then
                    ' Only the exact word plus "(" and the lowercase word plus "(" are removed,
                    ' and every ")" in the line is dropped. For example FunWait & "(1000)" becomes
                    ' "1000", which is converted to Integer on assignment, so a non-numeric
                    ' argument throws here.
                    Dim WaitTime As Integer = Command.Replace(FunWait & "(", "").Replace(")", "").Replace(FunWait.ToLower & "(", "")
                    ' The wait is the timer interval itself, so the next tick comes WaitTime
                    ' milliseconds after Start. A Windows Forms timer rejects an interval below 1,
                    ' so a zero or negative wait throws and is caught.
                    Compile_tmr.Interval = WaitTime
                    Compile_tmr.Start()
                    WriteDebug("Waiting for " & WaitTime & " milliseconds...")
                ElseIf ActionWord.Contains(FunType) Or ActionWord.Contains(FunType.ToLower) Then
                    ' The argument goes through ReplaceVariables and then to SendKeys.Send, which
                    ' reads +, ^, %, ~, braces and parentheses as key codes rather than as typed
                    ' characters. Because every ")" is removed above, typed text cannot contain
                    ' one.
                    Dim Message As String = Command.Replace(FunType & "(", "").Replace(")", "").Replace(FunType.ToLower & "(", "")
                    SendKeys.Send(ReplaceVariables(Message))
                    WriteDebug("Typing...")
                ElseIf ActionWord.Contains(SubStop) Or ActionWord.Contains(SubStop.ToLower) Then
                    ProStop()
                    WriteDebug("Script stopped.")
                ElseIf ActionWord.Contains(FunClip) Or ActionWord.Contains(FunClip.ToLower) Then
                    Dim VarElement As String = Command.Replace(FunClip & "(", "").Replace(")", "").Replace(FunClip.ToLower & "(", "")
                    Dim iData As IDataObject = Clipboard.GetDataObject
                    ' The test passes only when the clipboard holds text equal to the substituted
                    ' argument, or to the substituted lowercase argument. Compile_tmr is restarted
                    ' on every path, and IsAdv alone records which way the test went.
                    If iData IsNot Nothing AndAlso iData.GetDataPresent(DataFormats.Text) = True Then
                        If ReplaceVariables(VarElement) = iData.GetData(DataFormats.Text) Or ReplaceVariables(VarElement.ToLower) = iData.GetData(DataFormats.Text) Then
                            IsAdv = True
                            Compile_tmr.Start()
                        Else
                            IsAdv = False
                            Compile_tmr.Start()
                        End If
                    Else
                        IsAdv = False
                        Compile_tmr.Start()
                    End If
                ElseIf ActionWord.Contains(FunNotClip) Or ActionWord.Contains(FunNotClip.ToLower) Then
                    Dim VarElement As String = Command.Replace(FunNotClip & "(", "").Replace(")", "").Replace(FunNotClip.ToLower & "(", "")
                    Dim iData As IDataObject = Clipboard.GetDataObject
                    If iData IsNot Nothing AndAlso iData.GetDataPresent(DataFormats.Text) = True Then
                        ' IsAdv is True only when the clipboard text equals neither form of the
                        ' argument. When the clipboard holds no text at all, IsAdv is False, so an
                        ' empty clipboard fails both this test and the FunClip test.
                        If Not ReplaceVariables(VarElement) = iData.GetData(DataFormats.Text) And Not ReplaceVariables(VarElement.ToLower) = iData.GetData(DataFormats.Text) Then
                            IsAdv = True
                            Compile_tmr.Start()
                        Else
                            IsAdv = False
                            Compile_tmr.Start()
                        End If
                    Else
                        IsAdv = False
                        Compile_tmr.Start()
                    End If

                ElseIf ActionWord.Contains(FunNotClipCon) Or ActionWord.Contains(FunNotClipCon.ToLower) Then
                    Dim VarElement As String = Command.Replace(FunNotClipCon & "(", "").Replace(")", "").Replace(FunNotClipCon.ToLower & "(", "")
                    Dim iData As IDataObject = Clipboard.GetDataObject
                    If iData IsNot Nothing AndAlso iData.GetDataPresent(DataFormats.Text) = True Then
                        Dim FullText As String = iData.GetData(DataFormats.Text)
                        ' Contains is a case-sensitive substring test. An argument that is empty
                        ' after substitution is always contained, which gives False here. No text
                        ' on the clipboard counts as not containing, which gives True.
                        If FullText.Contains(ReplaceVariables(VarElement)) Then
                            IsAdv = False
                            Compile_tmr.Start()
                        Else
                            IsAdv = True
                            Compile_tmr.Start()
                        End If
                    Else
                        IsAdv = True
                        Compile_tmr.Start()
                    End If


                ElseIf ActionWord.Contains(FunClipCon) Or ActionWord.Contains(FunClipCon.ToLower) Then
                    Dim VarElement As String = Command.Replace(FunClipCon & "(", "").Replace(")", "").Replace(FunClipCon.ToLower & "(", "")
                    Dim iData As IDataObject = Clipboard.GetDataObject
                    If iData IsNot Nothing AndAlso iData.GetDataPresent(DataFormats.Text) = True Then
                        Dim FullText As String = iData.GetData(DataFormats.Text)
                        ' The mirror of the branch above: an empty substituted argument always
                        ' matches and gives True, while no text on the clipboard gives False.
                        If FullText.Contains(ReplaceVariables(VarElement)) Then
                            IsAdv = True
                            Compile_tmr.Start()
                        Else
                            IsAdv = False
                            Compile_tmr.Start()
                        End If
                    Else
                        IsAdv = False
                        Compile_tmr.Start()
                    End If
                    '''''''''''''''''''''''''
                ElseIf ActionWord.Contains(FunLClick) Or ActionWord.Contains(FunLClick.ToLower) Then
                    ' Substring cuts exactly FunLClick.Length characters from the start, so the
                    ' word must begin the line. For example FunLClick & "(120,45)" leaves
                    ' "(120,45)", then "120,45", which splits into "120" and "45". With fewer than
                    ' two parts, XYCoordinates(1) throws, and any extra parts are ignored.
                    Dim CommandElements As String = Command.Substring(FunLClick.Length)
                    Dim Coordinates As String = CommandElements.Replace("(", "").Replace(")", "")
                    Dim XYCoordinates() As String = Coordinates.Split(",")

                    ' The coordinates go through ReplaceVariables before reaching MouseClicker,
                    ' but the debug message shows them as written in the script.
                    MouseClicker("Left", ReplaceVariables(XYCoordinates(0)), ReplaceVariables(XYCoordinates(1)))
                    WriteDebug("Left-clicking at " & XYCoordinates(0) & ", " & XYCoordinates(1) & "...")
                ElseIf ActionWord.Contains(FunRClick) Or ActionWord.Contains(FunRClick.ToLower) Then
                    ' Parsed in the same way as the left click, with the same need for the word to
                    ' start the line and for two comma-separated parts.
                    Dim CommandElements As String = Command.Substring(FunRClick.Length)
                    Dim Coordinates As String = CommandElements.Replace("(", "").Replace(")", "")
                    Dim XYCoordinates() As String = Coordinates.Split(",")

                    MouseClicker("Right", ReplaceVariables(XYCoordinates(0)), ReplaceVariables(XYCoordinates(1)))
                    WriteDebug("Right-clicking at " & XYCoordinates(0) & ", " & XYCoordinates(1) & "...")
                    '''''''''''''''''''''''''
                ElseIf ActionWord.Contains(FunURL) Or ActionWord.Contains(FunURL.ToLower) Then
                    Dim Website As String = Command.Replace(FunURL & "(", "").Replace(")", "").Replace(FunURL.ToLower & "(", "")
                    'Catches URL and opens it in default web browser.
                    Process.Start(ReplaceVariables(Website))
                    ' The debug message shows the argument before substitution, while
                    ' Process.Start receives the substituted text.
                    WriteDebug("Opening URL '" & Website & "'...")
                ElseIf ActionWord.Contains(FunPlaySound) Or ActionWord.Contains(FunPlaySound.ToLower) Then
                    Dim WAVFile As String = Command.Replace(FunPlaySound & "(", "").Replace(")", "").Replace(FunPlaySound.ToLower & "(", "")
                    ' Background mode returns at once, so the script carries on while the sound
                    ' plays.
                    My.Computer.Audio.Play(ReplaceVariables(WAVFile), AudioPlayMode.Background)
                    WriteDebug("Playing WAV file '" & WAVFile & "'...")
                ElseIf ActionWord.Contains(FunOpen) Or ActionWord.Contains(FunOpen.ToLower) Then
                    Dim File As String = Command.Replace(FunOpen & "(", "").Replace(")", "").Replace(FunOpen.ToLower & "(", "")
                    'Opens any normal file up, whether it be a .txt, .doc, .png... etc.
                    Process.Start(ReplaceVariables(File))
                    WriteDebug("Opening file/folder '" & File & "'...")
                ElseIf ActionWord.Contains(FunDoCopy) Or ActionWord.Contains(FunDoCopy.ToLower) Then
                    ' "^c" is Ctrl+C sent to whichever window has focus, and SendKeys does not aim
                    ' it at this form's editor.
                    SendKeys.Send("^c")
                    WriteDebug("Copying...")
                ElseIf ActionWord.Contains(FunDoPaste) Or ActionWord.Contains(FunDoPaste.ToLower) Then
                    SendKeys.Send("^v")
                    WriteDebug("Pasting...")
                    '''''''''''''''''''''''''
                ElseIf ActionWord.Contains(FunDelDir) Or ActionWord.Contains(FunDelDir.ToLower) Then
                    Dim FileToDelete As String = Command.Replace(FunDelDir & "(", "").Replace(")", "").Replace(FunDelDir.ToLower & "(", "")
                    '...deletes a directory.
                    If IO.Directory.Exists(ReplaceVariables(FileToDelete)) Then
                        ' Directory.Delete without the recursive flag removes only an empty
                        ' directory. One that still has contents throws IOException, which ends in
                        ' the generic error message.
                        IO.Directory.Delete(ReplaceVariables(FileToDelete))
                        WriteDebug("Deleting '" & ReplaceVariables(FileToDelete) & "'...")
                    Else
                        WriteDebug("ERROR: Unable to delete a non-existent directory!")
                    End If
                ElseIf ActionWord.Contains(FunDelObj) Or ActionWord.Contains(FunDelObj.ToLower) Then
                    Dim FileToDelete As String = Command.Replace(FunDelObj & "(", "").Replace(")", "").Replace(FunDelObj.ToLower & "(", "")
                    '...deletes a file. Reports an error if the file does not exist.
                    If IO.File.Exists(ReplaceVariables(FileToDelete)) Then
                        IO.File.Delete(ReplaceVariables(FileToDelete))
                        WriteDebug("Deleting '" & ReplaceVariables(FileToDelete) & "'...")
                    Else
                        WriteDebug("ERROR: Unable to delete a non-existent object!")
                    End If
                    '''''''''''''''''''''''''
                ElseIf ActionWord.Contains(FunCreDir) Or ActionWord.Contains(FunCreDir.ToLower) Then
                    Dim NewDirName As String = Command.Replace(FunCreDir & "(", "").Replace(")", "").Replace(FunCreDir.ToLower & "(", "")
                    'Creates a given folder. Reports an error if the folder already exists.
                    If Not IO.Directory.Exists(ReplaceVariables(NewDirName)) Then
                        ' CreateDirectory also creates any missing parent folders along the path.
                        IO.Directory.CreateDirectory(ReplaceVariables(NewDirName))
                        WriteDebug("Creating '" & ReplaceVariables(NewDirName) & "'...")
                    Else
                        WriteDebug("ERROR: Cannot create a folder where one already exists!")
                    End If
                    '''''''''''''''''''''''''
                ElseIf ActionWord.Contains(FunMovCur) Or ActionWord.Contains(FunMovCur.ToLower) Then
                    ' Unlike the click and drag branches, the parts do not go through
                    ' ReplaceVariables, so only literal numbers work here. They are converted to
                    ' Integer for SetCursorPos.
                    Dim CommandElements As String = Command.Replace(FunMovCur & "(", "").Replace(")", "").Replace(FunMovCur.ToLower & "(", "")
                    ' The parentheses are already gone at this point, so this second Replace
                    ' leaves the text unchanged.
                    Dim Coordinates As String = CommandElements.Replace("(", "").Replace(")", "")
                    Dim XYCoordinates() As String = Coordinates.Split(",")
                    'Will send the user's cursor to whatever location is required.
                    SetCursorPos(XYCoordinates(0), XYCoordinates(1))
                    WriteDebug("Cursor moved to " & XYCoordinates(0) & ", " & XYCoordinates(1))
                    '''''''''''''''''''''''''
                ElseIf ActionWord.Contains(FunDrag) Or ActionWord.Contains(FunDrag.ToLower) Then
                    ' This branch needs four comma-separated parts, read as start x, start y, end
                    ' x, end y. For example FunDrag & "(0,0,1,1)" presses at 0,0 and releases at
                    ' 1,1. As with the clicks, the word must begin the line.
                    Dim CommandElements As String = Command.Substring(FunDrag.Length)
                    Dim Coordinates As String = CommandElements.Replace("(", "").Replace(")", "")
                    Dim XYCoordinates() As String = Coordinates.Split(",")

                    SetCursorPos(ReplaceVariables(XYCoordinates(0)), ReplaceVariables(XYCoordinates(1)))
                    ' The button is pressed at the start point and released at the end point, with
                    ' no pause between.
                    mouse_event(MOUSEEVENTF_LEFTDOWN, 0, 0, 0, 0)
                    ' mouse_event is given zero offsets, so each press and release happens
                    ' wherever the cursor is, which is why the cursor is moved before each call.
                    SetCursorPos(ReplaceVariables(XYCoordinates(2)), ReplaceVariables(XYCoordinates(3)))
                    mouse_event(MOUSEEVENTF_LEFTUP, 0, 0, 0, 0)
                    WriteDebug("Dragging from " & XYCoordinates(0) & ", " & XYCoordinates(1) & " to " & XYCoordinates(2) & ", " & XYCoordinates(3))
                    '''''''''''''''''''''''''
                ElseIf ActionWord.Contains(FunKeys) Or ActionWord.Contains(FunKeys.ToLower) Then
                    Dim FunctionToPress As String = Command.Replace(FunKeys & "(", "").Replace(")", "").Replace(FunKeys.ToLower & "(", "")
                    ' Select Case compares whole strings, so the argument must equal a Key
                    ' constant exactly, and no ReplaceVariables step runs here.
                    Select Case FunctionToPress
                        Case KeyEnter
                            SendKeys.Send("{ENTER}")
                        Case KeyDelete
                            SendKeys.Send("{DELETE}")
                        Case KeyPrint
                            SendKeys.Send("{PRTSC}")
                        Case KeyEscape
                            SendKeys.Send("{ESC}")
                        Case KeyEnd
                            SendKeys.Send("{END}")
                        Case KeyBackspace
                            SendKeys.Send("{BACKSPACE}")
                        Case KeyHome
                            SendKeys.Send("{HOME}")
                        Case KeyArLeft
                            SendKeys.Send("{LEFT}")
                        Case KeyArRight
                            SendKeys.Send("{RIGHT}")
                        Case KeyArUp
                            SendKeys.Send("{UP}")
                        Case KeyArDown
                            SendKeys.Send("{DOWN}")
                        Case KeyCaps
                            SendKeys.Send("{CAPSLOCK}")
                        Case KeyBreak
                            SendKeys.Send("{BREAK}")
                        Case KeyPageDn
                            SendKeys.Send("{PGDN}")
                        Case KeyPageUp
                            SendKeys.Send("{PGUP}")
                    End Select
                    ' This runs apart from the Select, so any argument starting with a capital "F"
                    ' is sent in braces; "F5" becomes "{F5}". SendKeys throws for a name in braces
                    ' that it does not know, such as "{Foo}", and the error is caught. A lowercase
                    ' "f5" matches nothing, yet the debug message still reports it as pressed.
                    If FunctionToPress.StartsWith("F") Then
                        SendKeys.Send("{" & FunctionToPress & "}")
                    End If
                    WriteDebug("Pressing " & FunctionToPress & "...")
                Else
                    ' A line with no known word within its first CharacterIncount characters is
                    ' skipped like a comment line, using the same wrap-around and the same Skipped
                    ' limit.
                    If Not CurrentLine = LineCount - 1 Then
                        CurrentLine = CurrentLine + 1
                    Else
                        CurrentLine = 0
                    End If
                    TheText = Code_rtf.Lines(CurrentLine)
                    If Skipped < LineCount - 1 Then ActOnGivenText(TheText, Skipped + 1)
                End If
            End If
        Catch ex As Exception

            ' Every failure, from parsing to file access, becomes this one message. The exception
            ' text is not logged, and CurrentLine stays where it was.
            WriteDebug("An error occured...")
        End Try

    End Sub
#End Region

#Region "Checking Stuff."
    ''' <summary>
    ''' The function returns True only when the editor text contains both "(" and ")" somewhere. A
    ''' non-empty script without parentheses, such as a lone SubStop line, returns False with no
    ''' debug message.
    ''' </summary>
    Function CheckCode()
        ' CodeOk starts False, so every case not set below returns False.
        Dim CodeOk As Boolean
        With Code_rtf
            If .Lines.Count = 0 Then
                CodeOk = False
                WriteDebug("ERROR: Please enter some code!")
            ElseIf .Text.Contains("(") AndAlso .Text.Contains(")") Then
                CodeOk = True
            End If
        End With
        Return CodeOk
    End Function

#End Region

#Region "Strip Down Functions"
    ''Page 1
    Private Sub InsertCoordsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsertCoordsToolStripMenuItem.Click
        ' Cursor.Position is read in screen coordinates at the moment the menu item is clicked,
        ' which is the same coordinate space SetCursorPos uses.
        InsertText(Cursor.Position.X & "," & Cursor.Position.Y)
    End Sub

    'Puts text where you want it to go.
    Sub InsertText(ByVal Snippet As String)
        ' Setting SelectedText replaces the current selection, or inserts at the caret when
        ' nothing is selected, and then RefreshHighlights recolours the editor. Every template
        ' below goes through this method.
        Code_rtf.SelectedText = Snippet
        RefreshHighlights()
    End Sub

    Private Sub RightClickToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightClickToolStripMenuItem.Click
        ' Wraps the pointer's current screen position in the "(x,y)" form that the click branches
        ' split on a comma.
        InsertText(FunRClick & "(" & Cursor.Position.X & "," & Cursor.Position.Y & ")")
    End Sub

    Private Sub LeftClickToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeftClickToolStripMenuItem.Click
        InsertText(FunLClick & "(" & Cursor.Position.X & "," & Cursor.Position.Y & ")")
    End Sub

    Private Sub MoveMouseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoveMouseToolStripMenuItem.Click
        ' Inserts a fixed "(0,0)" rather than the pointer position, for the user to edit.
        InsertText(FunMovCur & "(0,0)")
    End Sub
    'End Page 1

    'Page 2
    Private Sub TypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TypeToolStripMenuItem.Click
        InsertText(FunType & "(Message Here)")
    End Sub

    Private Sub EnterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnterToolStripMenuItem.Click
        ' Every key template wraps a Key constant in FunKeys(...), which the Select Case in
        ' ActOnGivenText matches exactly.
        InsertText(FunKeys & "(" & KeyEnter & ")")
    End Sub

    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem.Click
        InsertText(FunKeys & "(" & KeyDelete & ")")
    End Sub

    Private Sub BackspaceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackspaceToolStripMenuItem.Click
        InsertText(FunKeys & "(" & KeyBackspace & ")")
    End Sub

    Private Sub PrintScreenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintScreenToolStripMenuItem.Click
        InsertText(FunKeys & "(" & KeyPrint & ")")
    End Sub

    Private Sub EscapeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EscapeToolStripMenuItem.Click
        InsertText(FunKeys & "(" & KeyEscape & ")")
    End Sub

    Private Sub EndToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EndToolStripMenuItem.Click
        InsertText(FunKeys & "(" & KeyEnd & ")")
    End Sub

    Private Sub HomeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HomeToolStripMenuItem.Click
        InsertText(FunKeys & "(" & KeyHome & ")")
    End Sub

    Private Sub CapsLockToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CapsLockToolStripMenuItem.Click
        InsertText(FunKeys & "(" & KeyCaps & ")")
    End Sub

    Private Sub BreakToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BreakToolStripMenuItem.Click
        InsertText(FunKeys & "(" & KeyBreak & ")")
    End Sub

    Private Sub PageDownToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageDownToolStripMenuItem.Click
        InsertText(FunKeys & "(" & KeyPageDn & ")")
    End Sub

    Private Sub PageUpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageUpToolStripMenuItem.Click
        InsertText(FunKeys & "(" & KeyPageUp & ")")
    End Sub

    Private Sub LeftToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeftToolStripMenuItem.Click
        InsertText(FunKeys & "(" & KeyArLeft & ")")
    End Sub

    Private Sub RightToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightToolStripMenuItem.Click
        InsertText(FunKeys & "(" & KeyArRight & ")")
    End Sub

    Private Sub UpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpToolStripMenuItem.Click
        InsertText(FunKeys & "(" & KeyArUp & ")")
    End Sub

    Private Sub DownToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DownToolStripMenuItem.Click
        InsertText(FunKeys & "(" & KeyArDown & ")")
    End Sub

    Private Sub Functions_cmb_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Functions_cmb.DropDownClosed
        ' Runs each time the drop-down closes and inserts the chosen item as the key name. An item
        ' starting with a capital F is handled by the braces branch.
        InsertText(FunKeys & "(" & Functions_cmb.SelectedItem.ToString & ")")
    End Sub

    Private Sub DragToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DragToolStripMenuItem.Click
        ' The four numbers give start x, start y, end x and end y in the order the drag branch
        ' reads them.
        InsertText(FunDrag & "(0,0,1,1)")
    End Sub
    'End Page 2

    'Page 3
    Private Sub RandomNumberToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RandomNumberToolStripMenuItem.Click
        ' Variable markers are inserted bare, with no function wrapper, so that they can be placed
        ' inside the argument of another command that ActOnGivenText passes through
        ' ReplaceVariables.
        InsertText(VarNum)
    End Sub

    Private Sub DateAndTimeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateAndTimeToolStripMenuItem.Click
        InsertText(VarTime)
    End Sub

    Private Sub UserNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserNameToolStripMenuItem.Click
        InsertText(VarUser)
    End Sub
    'End Page 3

    'Page 4
    Private Sub OptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem.Click
        ' The current settings are copied into the dialog before it opens, so it starts from them.
        ' A NumericUpDown throws if ReadingRate lies outside its Minimum and Maximum.
        Options.Interval_nud.Value = ReadingRate
        Options.HighlightColour = HighlightColour
        Options.CommentColour = CommentColour
        Options.VarColour = VarColour
        Options.KeyColour = KeyColour
        Options.Fonts_fdg.Font = Code_rtf.Font
        Options.HighlightSyntax_chk.Checked = HighlightAlways
        ' Values are copied back only on OK, so Cancel leaves every setting unchanged.
        If Options.ShowDialog = Windows.Forms.DialogResult.OK Then
            HighlightColour = Options.HighlightColour
            CommentColour = Options.CommentColour
            VarColour = Options.VarColour
            KeyColour = Options.KeyColour
            ReadingRate = Options.Interval_nud.Value
            Code_rtf.Font = Options.TextFont
            NormFont = Options.TextFont
            ' SubFont uses the same face as the chosen font with Bold added to its style; for
            ' example Italic becomes Bold Italic.
            SubFont = New Font(Options.TextFont, Options.TextFont.Style Or FontStyle.Bold)
            HighlightAlways = Options.HighlightSyntax_chk.Checked
            ' The highlights are redrawn only after every colour and font is assigned, so the
            ' redraw uses the new values.
            SRefreshHighlights()
        End If
    End Sub

    Private Sub ContentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContentsToolStripMenuItem.Click, Support_pic.Click
        ' The menu item and Support_pic both open the same modal window.
        Basics.ShowDialog()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        Information_dlg.ShowDialog()
    End Sub
    'End Page 4


    Private Sub ClipboardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClipboardToolStripMenuItem.Click
        InsertText(VarClip)
    End Sub

    Private Sub WaitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WaitToolStripMenuItem.Click
        InsertText(FunWait & "(1000)")
    End Sub

    Private Sub OpenWebsiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenWebsiteToolStripMenuItem.Click
        InsertText(FunURL & "(http://www.website.com)")
    End Sub

    Private Sub OpenFileFolderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenFileFolderToolStripMenuItem.Click
        ' A cancelled dialog or an empty file name inserts placeholder text instead of a path, so
        ' this menu item always adds a FunOpen line.
        If File_ofd.ShowDialog = Windows.Forms.DialogResult.OK Then
            If File_ofd.FileName = "" Then
                InsertText(FunOpen & "(File or Folder)")
            Else
                InsertText(FunOpen & "(" & File_ofd.FileName & ")")
            End If
        Else
            InsertText(FunOpen & "(File or Folder)")
        End If
    End Sub

    Private Sub DeleteFolderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteFolderToolStripMenuItem.Click
        ' The sample argument is the current user's temporary folder path, taken from
        ' My.Computer.FileSystem.SpecialDirectories.Temp.
        InsertText(FunDelDir & "(" & My.Computer.FileSystem.SpecialDirectories.Temp & ")")
    End Sub

    Private Sub DeleteFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteFileToolStripMenuItem.Click
        InsertText(FunDelObj & "(C:\File.doc)")

    End Sub

    Private Sub CreateFolderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateFolderToolStripMenuItem.Click
        InsertText(FunCreDir & "(C:\New Folder)")
    End Sub

    Private Sub IsClipboardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IsClipboardToolStripMenuItem.Click
        InsertText(FunClip & "(Some Text)")
    End Sub

    Private Sub IsNotClipboardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IsNotClipboardToolStripMenuItem.Click
        InsertText(FunNotClip & "(Some Text)")
    End Sub

    Private Sub StopTheScriptToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopTheScriptToolStripMenuItem.Click
        ' SubStop is inserted without parentheses, because the parser only needs its word within
        ' the first CharacterIncount characters. CheckCode, however, still wants a "(" and ")"
        ' somewhere in the script.
        InsertText(SubStop)
    End Sub

    Private Sub WebHostingOfferToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebHostingOfferToolStripMenuItem.Click
        ' Opens a fixed web address through Process.Start in the default handler.
        Process.Start("http://hosting-offer.example/")
    End Sub

    Private Sub Save_pic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click, Save_pic.Click
        ' The script is stopped before anything is saved.
        ProStop()
        ' An empty ThisFile means no file has been chosen yet, so SaveDialog is used. Otherwise
        ' the editor's RTF, formatting included, is written to ThisFile and kept in CodeWhenSaved.
        If ThisFile = "" Then
            SaveDialog()
        Else
            Write(ThisFile, Code_rtf.Rtf)
            CodeWhenSaved = Code_rtf.Rtf
        End If
        SRefreshHighlights()
    End Sub

    Private Sub ClipboardContainsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClipboardContainsToolStripMenuItem.Click
        InsertText(FunClipCon & "(Some text)")
    End Sub

    Private Sub ClipboardDoesntContainToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClipboardDoesntContainToolStripMenuItem.Click
        InsertText(FunNotClipCon & "(Some text)")
    End Sub

    Private Sub PlayWAVToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayWAVToolStripMenuItem.Click
        ' Follows the same pattern as the open-file template: a cancelled dialog or an empty name
        ' inserts placeholder text.
        If WavFile_ofd.ShowDialog = Windows.Forms.DialogResult.OK Then
            If WavFile_ofd.FileName = "" Then
                InsertText(FunPlaySound & "(A WAV File)")
            Else
                InsertText(FunPlaySound & "(" & WavFile_ofd.FileName & ")")
            End If
        Else
            InsertText(FunPlaySound & "(A WAV File)")
        End If
    End Sub

    Private Sub CheckForUpdatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub


#End Region

#Region "Variable explanations."
    'HighlightColour is the colour of a code line you're about to execute.
    'CommentColour is the colour of a comment line.
    'FunWait is the function that makes the code stop executing for a
    'certain amount of milliseconds.
    'SubStop stops the execution of all of your code. Make sure you
    'put it at the end of your main sub to avoid any chaos!
#End Region

End Class
