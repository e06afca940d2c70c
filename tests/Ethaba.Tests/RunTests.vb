Imports Xunit

''' <summary>
''' Checks how a run proceeds: a script with no bracketed command is refused, lines run in turn and
''' wrap back to the first, comments and unknown lines are passed over, a failing line is logged,
''' &lt;STOP&gt; ends the run, and the editor keeps its size. Each test starts from Editor.Fresh,
''' whose 10 ms timer interval paces the run, and reads the debug log or the form state.
''' </summary>
Public Class RunTests

    <Fact>
    Public Sub TextWithoutBracketsIsRefused()
        UI.Run(Sub()
                   Dim form = Editor.Fresh("just words")
                   Dim captions As New List(Of String)
                   ' A message box is expected when Play is pressed; its caption is recorded and
                   ' the box is answered with OK.
                   UI.WhenModal(UI.Answer("OK", captions))
                   form.PlayStop_pic.PerformClick()
                   ' A recorded caption shows that the refusal message was shown, and the run then
                   ' never starts.
                   Assert.True(UI.Pump(Function() captions.Count > 0))
                   Assert.False(form.Running)
               End Sub)
    End Sub

    <Fact>
    Public Sub LinesRunInTurnAndWrapToTheFirst()
        UI.Run(Sub()
                   Dim form = Editor.Fresh()
                   ' Splitting on "Waiting" gives one more piece than there are waits, so more
                   ' than 3 pieces means at least three waits have been logged.
                   Dim log = Editor.Run(form, "DoWait(11)" & vbLf & "DoWait(12)", Function() form.Debug_txt.Text.Split({"Waiting"}, StringSplitOptions.None).Length > 3)
                   ' The third wait is again 11 ms, so after the last line the run goes back to
                   ' the first.
                   Assert.Equal({"Starting script...", "Waiting for 11 milliseconds...", "Waiting for 12 milliseconds...", "Waiting for 11 milliseconds..."}, Editor.Lines(log).Take(4).ToArray())
               End Sub)
    End Sub

    <Fact>
    Public Sub CommentsAndUnknownLinesArePassedOver()
        UI.Run(Sub()
                   Dim form = Editor.Fresh()
                   ' More than two pieces means at least one wait has been logged.
                   Dim log = Editor.Run(form, "\\ a comment" & vbLf & "nothing here" & vbLf & "DoWait(13)", Function() form.Debug_txt.Text.Split({"Waiting"}, StringSplitOptions.None).Length > 2)
                   Assert.All(Editor.Lines(log).Skip(1), Sub(line) Assert.Equal("Waiting for 13 milliseconds...", line))
                   ' With nothing to run, each tick passes over every line once and the script waits to be stopped.
                   Dim ticks As Integer = 0
                   ' The timer ticks are counted directly, since a script with no command logs
                   ' nothing after its start line.
                   Dim count As EventHandler = Sub() ticks += 1
                   AddHandler form.Compile_tmr.Tick, count
                   log = Editor.Run(form, "\\ a note (no command)" & vbLf & "nothing(here)", Function() ticks > 5)
                   ' The handler is removed because the timer belongs to the shared form used by
                   ' later tests.
                   RemoveHandler form.Compile_tmr.Tick, count
                   Assert.Equal({"Starting script..."}, Editor.Lines(log))
               End Sub)
    End Sub

    <Fact>
    Public Sub AFailingLineIsLogged()
        UI.Run(Sub()
                   Dim form = Editor.Fresh()
                   ' "soon" is not a number, so the line fails and the error message is logged.
                   Dim log = Editor.Run(form, "DoWait(soon)", Function() form.Debug_txt.Text.Contains("An error occured..."))
                   ' The interval keeps the 10 ms from Editor.Fresh because the failed line did
                   ' not change it.
                   Assert.Equal(10, form.Compile_tmr.Interval)
               End Sub)
    End Sub

    <Fact>
    Public Sub StopEndsTheRunAfterOnePass()
        UI.Run(Sub()
                   Dim form = Editor.Fresh()
                   form.Code_rtf.Text = "MovCur(100,200)" & vbLf & "<STOP>"
                   Dim height As Integer = form.Code_rtf.Height
                   form.PlayStop_pic.PerformClick()
                   Assert.True(form.Running)
                   ' While the script runs, the editor box is shorter than before.
                   Assert.True(form.Code_rtf.Height < height)
                   Assert.True(UI.Pump(Function() Not form.Running))
                   ' Stopping replaces the whole log with this one message, so no trace of the run
                   ' is left.
                   Assert.Equal(vbNewLine & "Script stopped.", form.Debug_txt.Text)
                   Assert.Equal("Run (F5)", form.PlayStop_pic.ToolTipText)
                   Assert.True(form.Code_rtf.Enabled)
                   ' After the stop, the editor box is back at its earlier height.
                   Assert.Equal(height, form.Code_rtf.Height)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheEditorKeepsItsSizeThroughSaveAndNew()
        Dim file As String = IO.Path.GetTempFileName()
        UI.Run(Sub()
                   Dim form = Editor.Fresh()
                   Dim height As Integer = form.Code_rtf.Height
                   form.ThisFile = file
                   ' The box is answered with No.
                   UI.WhenModal(Sub(box) UI.Click(box, "No"))
                   form.Save_pic.PerformClick()
                   form.Save_pic.PerformClick()
                   form.NewToolStripMenuItem.PerformClick()
                   ' Saving twice and starting a new script leave the editor box at the height it
                   ' had at the start.
                   Assert.Equal(height, form.Code_rtf.Height)
               End Sub)
    End Sub

End Class
