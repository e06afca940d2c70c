Imports System.IO
Imports System.Text.RegularExpressions
Imports Xunit

''' <summary>
''' Drives each script command through the editor's Play button and checks a visible effect: the
''' timer interval, text typed into a Target window, pointer position, click and drag events,
''' clipboard contents, file system results and debug log lines. Every test runs its body on the
''' shared UI thread through UI.Run and starts from Editor.Fresh. Editor.Run then plays the script
''' until a condition holds and stops it again. Tests that need a window to act on open a Target,
''' which has the pointer over its text box and the focus in it, and dispose it at the end.
''' </summary>
Public Class CommandTests

    ''' <summary>A path of its own under the temporary folder, not made yet.</summary>
    Private Shared Function ScratchPath() As String
        ' The "N" format gives 32 hex digits with no hyphens, so each call yields a distinct
        ' folder name under a shared ethaba-tests parent; nothing is created here.
        Return Path.Combine(Path.GetTempPath(), "ethaba-tests", Guid.NewGuid().ToString("N"))
    End Function

    <Fact>
    Public Sub DoWaitSetsTheInterval()
        UI.Run(Sub()
                   Dim form = Editor.Fresh()
                   ' The run stops as soon as the timer interval reads 37, which shows that DoWait
                   ' sets the interval rather than sleeping.
                   Editor.Run(form, "DoWait(37)", Function() form.Compile_tmr.Interval = 37)
               End Sub)
    End Sub

    <Fact>
    Public Sub DoTypeAndDoKeysTypeIntoTheFocusedControl()
        UI.Run(Sub()
                   Dim form = Editor.Fresh()
                   Using t = Target.Focused(form, "")
                       ' StartsWith is used because the script wraps back to its first line, so
                       ' "hello" may be typed more than once before the run is stopped.
                       Editor.Run(form, "DoType(hello)", Function() t.Box.Text.StartsWith("hello"))
                       t.Box.Text = "abc"
                       ' Putting the caret after the third character means one backspace must
                       ' remove "c", leaving "ab".
                       t.Box.Select(3, 0)
                       Editor.Run(form, "DoKeys(kBksc)", Function() t.Box.Text = "ab")
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub MovCurMovesThePointer()
        UI.Run(Sub()
                   Dim form = Editor.Fresh()
                   ' Script coordinates are screen coordinates, so the pointer must land exactly
                   ' on (100, 200).
                   Editor.Run(form, "MovCur(100,200)", Function() Cursor.Position = New Point(100, 200))
               End Sub)
    End Sub

    <Fact>
    Public Sub LClickAndRClickClickAtThePoint()
        UI.Run(Sub()
                   Dim form = Editor.Fresh()
                   Using t = Target.Focused(form, "")
                       ' The point (20, 10) lies inside the 80×30 button and is converted to
                       ' screen coordinates, because the click commands take screen positions.
                       Dim p As Point = t.Screen(t.Knob, 20, 10)
                       Editor.Run(form, "LClick(" & p.X & "," & p.Y & ")", Function() t.Events.Contains("click"))
                       ' The right click is recognised by the MouseDown handler of Target, which
                       ' logs the button name, for example "down Right".
                       Editor.Run(form, "RClick(" & p.X & "," & p.Y & ")", Function() t.Events.Contains("down Right"))
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub DoDragPressesAtTheFirstPointAndReleasesAtTheSecond()
        UI.Run(Sub()
                   Dim form = Editor.Fresh()
                   Using t = Target.Focused(form, "")
                       ' Both points lie inside the 200×100 pad: the press is at (10, 20) and the
                       ' release at (150, 70), relative to the pad.
                       Dim a As Point = t.Screen(t.Pad, 10, 20), b As Point = t.Screen(t.Pad, 150, 70)
                       ' The pad logs positions relative to itself, so the release is expected at
                       ' {X=150,Y=70} even though screen coordinates were passed in.
                       Editor.Run(form, "DoDrag(" & a.X & "," & a.Y & "," & b.X & "," & b.Y & ")", Function() t.Events.Contains("pad up {X=150,Y=70}"))
                       ' Checking the first event confirms that the press at the first point came
                       ' before anything else the pad recorded.
                       Assert.Equal("pad down {X=10,Y=20}", t.Events(0))
                   End Using
               End Sub)
    End Sub

    ''' <summary>Runs the clipboard test line over a wait: it moves on when the wait is logged.</summary>
    Private Shared Function MovesOn(ByVal form As Global.Ethaba.Ethaba, ByVal line As String, ByVal clipboard As String) As Boolean
        ' Nothing stands for an empty clipboard, so the test commands can be checked against no
        ' text at all.
        If clipboard Is Nothing Then Windows.Forms.Clipboard.Clear() Else Windows.Forms.Clipboard.SetText(clipboard)
        ' The wait on the second line is logged as "Waiting" only if the run gets past the test
        ' line.
        form.Code_rtf.Text = line & vbLf & "DoWait(10)"
        form.PlayStop_pic.PerformClick()
        ' 300 ms covers many 10 ms ticks, so a line that never lets the run go on returns False
        ' here.
        Dim moved As Boolean = UI.Pump(Function() form.Debug_txt.Text.Contains("Waiting"), 300)
        ' The check is case-sensitive, so it catches a logged "error" in lower case; the program's
        ' capitalised "An error occured..." message would not match.
        Assert.DoesNotContain("error", form.Debug_txt.Text)
        form.PlayStop_pic.PerformClick()
        Return moved
    End Function

    <Fact>
    Public Sub ClipboardTestsHoldTheLineOrMoveOn()
        UI.Run(Sub()
                   Dim form = Editor.Fresh()
                   ' "Some text" against "some text" is expected to pass, so the comparison
                   ' ignores letter case; the next line shows that a trailing "!" makes it fail,
                   ' so the whole text must match.
                   Assert.True(MovesOn(form, "IsClip(Some text)", "some text"))
                   Assert.False(MovesOn(form, "IsClip(Some text)", "Some text!"))
                   Assert.False(MovesOn(form, "IsClip(Some text)", Nothing))
                   ' NotClip passes when the clipboard differs in any way, here by one extra
                   ' character.
                   Assert.True(MovesOn(form, "NotClip(abc)", "abcd"))
                   Assert.False(MovesOn(form, "NotClip(abc)", "abc"))
                   ' The variable inside the argument is replaced by the user name first, and
                   ' IsCon then only needs to find that name somewhere in the clipboard text.
                   Assert.True(MovesOn(form, "IsCon(#UserName#)", "by " & SystemInformation.UserName & "!"))
                   Assert.False(MovesOn(form, "IsCon(abc)", "ab"))
                   ' An empty clipboard contains no "abc", so NotCon lets the run go on.
                   Assert.True(MovesOn(form, "NotCon(abc)", Nothing))
                   Assert.False(MovesOn(form, "NotCon(abc)", "xabcx"))
               End Sub)
    End Sub

    <Fact>
    Public Sub DoCopyAndDoPasteUseTheClipboard()
        UI.Run(Sub()
                   Dim form = Editor.Fresh()
                   Using t = Target.Focused(form, "copied")
                       t.Box.SelectAll()
                       ' Clearing the clipboard first means the later check can only see what
                       ' DoCopy put there.
                       Clipboard.Clear()
                       Editor.Run(form, "DoCopy" & vbLf & "DoWait(10)", Function() form.Debug_txt.Text.Contains("Copying..."))
                       ' Further pumping gives the copy time to reach the clipboard after the log
                       ' line has appeared.
                       UI.Pump(Nothing, 100)
                       Assert.Equal("copied", Clipboard.GetText())
                       Clipboard.SetText("pasted")
                       t.Box.Text = ""
                       ' StartsWith allows for the paste being repeated when the script wraps
                       ' around before it is stopped.
                       Editor.Run(form, "DoPaste" & vbLf & "DoWait(10)", Function() t.Box.Text.StartsWith("pasted"))
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub FolderAndFileCommandsReportATargetThatIsThereOrMissing()
        Dim folder As String = ScratchPath()
        ' Only the parent folder is created, so the folder path itself does not exist when the
        ' test begins.
        Directory.CreateDirectory(Path.GetDirectoryName(folder))
        Dim file As String = folder & ".txt"
        IO.File.WriteAllText(file, "x")
        UI.Run(Sub()
                   Dim form = Editor.Fresh()
                   Dim log = Editor.Run(form, "CreDir(" & folder & ")", Function() form.Debug_txt.Text.Contains("ERROR"))
                   ' Skip(1) drops the "Starting script..." line that opens every run's log,
                   ' leaving the command's own line and its error.
                   Assert.Equal({"Creating '" & folder & "'...", "ERROR: Cannot create a folder where one already exists!"}, Editor.Lines(log).Skip(1).Take(2).ToArray())
                   log = Editor.Run(form, "DelDir(" & folder & ")", Function() form.Debug_txt.Text.Contains("ERROR"))
                   Assert.Equal({"Deleting '" & folder & "'...", "ERROR: Unable to delete a non-existent directory!"}, Editor.Lines(log).Skip(1).Take(2).ToArray())
                   log = Editor.Run(form, "DelObj(" & file & ")", Function() form.Debug_txt.Text.Contains("ERROR"))
                   Assert.Equal({"Deleting '" & file & "'...", "ERROR: Unable to delete a non-existent object!"}, Editor.Lines(log).Skip(1).Take(2).ToArray())
               End Sub)
        ' Both checks run after UI.Run has returned, so they see the file system after all three
        ' commands: neither the folder nor the file is left.
        Assert.False(Directory.Exists(folder))
        Assert.False(IO.File.Exists(file))
    End Sub

    <Fact>
    Public Sub PlayWavPlaysAWaveFileAndLogsAMissingOne()
        Dim wav As String = Path.GetTempFileName()
        Using w As New BinaryWriter(IO.File.Create(wav))
            Dim samples As Integer = 800
            ' The RIFF size counts the 36 header bytes that follow it plus the data; with 800
            ' samples it is 836.
            w.Write("RIFF".ToCharArray()) : w.Write(36 + samples) : w.Write("WAVEfmt ".ToCharArray())
            ' The fmt chunk follows the standard WAVE layout: PCM, one channel, 8000 samples per
            ' second, one byte per sample, so 800 samples last one tenth of a second.
            w.Write(16) : w.Write(CShort(1)) : w.Write(CShort(1)) : w.Write(8000) : w.Write(8000) : w.Write(CShort(1)) : w.Write(CShort(8))
            w.Write("data".ToCharArray()) : w.Write(samples) : w.Write(New Byte(samples - 1) {})
        End Using
        UI.Run(Sub()
                   Dim form = Editor.Fresh()
                   Dim log = Editor.Run(form, "PlayWAV(" & wav & ")", Function() form.Debug_txt.Text.Contains("Playing"))
                   Assert.DoesNotContain("error", log)
                   ' A missing file is an error of that line only: the program and its script stay.
                   Dim script As String = "PlayWAV(" & wav & ".missing)" & vbLf & "DoWait(1000)"
                   ' The wait on the next line being logged shows that the run went on after the
                   ' failing line.
                   log = Editor.Run(form, script, Function() form.Debug_txt.Text.Contains("Waiting"))
                   ' Index 1 is the first log line after "Starting script...", so the error
                   ' belongs to the PlayWAV line.
                   Assert.Equal("An error occured...", Editor.Lines(log)(1))
                   UI.Pump(Nothing, 500)
                   ' After a further half second the script text is unchanged; TrimEnd allows for
                   ' a trailing line feed left by the editor box.
                   Assert.Equal(script, form.Code_rtf.Text.TrimEnd(vbLf))
               End Sub)
    End Sub

    <Fact>
    Public Sub DoOpenStartsAnExecutableFile()
        Dim folder As String = ScratchPath()
        Directory.CreateDirectory(folder)
        Dim program As String = Path.Combine(folder, "mark.sh")
        ' The shell script only creates a marker file named "opened" in the same folder, so its
        ' existence proves that the program ran.
        IO.File.WriteAllText(program, "#!/bin/sh" & vbLf & "touch '" & folder & "/opened'" & vbLf)
        ' The file must be executable before DoOpen can start it; this step needs sh and chmod on
        ' the test machine.
        Process.Start("chmod", "+x " & program).WaitForExit()
        UI.Run(Sub()
                   Dim form = Editor.Fresh()
                   Editor.Run(form, "DoOpen(" & program & ")", Function() IO.File.Exists(Path.Combine(folder, "opened")))
               End Sub)
    End Sub

    <Fact>
    Public Sub VariablesArePutIn()
        Dim folder As String = ScratchPath()
        UI.Run(Sub()
                   Dim form = Editor.Fresh()
                   Clipboard.SetText("clip")
                   ' The script contains four variables in one path, and the run stops as soon as
                   ' "Creating" shows that they have been put in.
                   Dim log = Editor.Run(form, "CreDir(" & folder & "/#UserName#/#Clipboard#/#RanNumb#/#DatTime#)", Function() form.Debug_txt.Text.Contains("Creating"))
                   ' The random number is matched as at least 15 digits, and the date and time
                   ' only by the first 8 characters of the current date string, so that the
                   ' expected value does not depend on the exact time.
                   Dim expected As String = "Creating '" & Regex.Escape(folder & "/" & SystemInformation.UserName & "/clip/") & "\d{15,}/" & Regex.Escape(CStr(Now).Substring(0, 8))
                   Assert.Matches(expected, log)
               End Sub)
    End Sub

End Class
