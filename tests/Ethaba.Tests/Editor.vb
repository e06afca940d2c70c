Imports Xunit

''' <summary>The program's own main form, as its start makes it, put back to a fresh state.</summary>
Public Module Editor

    Public Function Fresh(Optional ByVal script As String = Nothing) As Global.Ethaba.Ethaba
        Dim form As Global.Ethaba.Ethaba = Global.Ethaba.My.MyProject.Forms.Ethaba
        If Not form.Visible Then form.Show()
        If form.Running Then form.PlayStop_pic.PerformClick()
        form.ThisFile = ""
        form.HighlightAlways = True
        form.Code_rtf.Text = If(script, form.CodeHeader)
        form.SRefreshHighlights()
        form.CodeWhenSaved = form.Code_rtf.Rtf
        form.ReadingRate = 10
        form.Compile_tmr.Interval = 10
        UI.Pump(Nothing, 50)
        Return form
    End Function

    ''' <summary>
    ''' Runs the script as the Play button does until the condition holds, stops it if it still
    ''' runs, and returns the debug log as it stood when the condition held.
    ''' </summary>
    Public Function Run(ByVal form As Global.Ethaba.Ethaba, ByVal script As String, ByVal until As Func(Of Boolean), Optional ByVal ms As Integer = 5000) As String
        form.Code_rtf.Text = script
        form.PlayStop_pic.PerformClick()
        Dim held As Boolean = UI.Pump(until, ms)
        Dim log As String = form.Debug_txt.Text
        If form.Running Then form.PlayStop_pic.PerformClick()
        Assert.True(held, "the condition never held; log:" & log)
        Return log
    End Function

    Public Function Lines(ByVal log As String) As String()
        Return log.Split({vbNewLine}, StringSplitOptions.RemoveEmptyEntries)
    End Function

End Module
