Imports Xunit

''' <summary>
''' Builds a new main form, shows it briefly and checks the header line, its comment colour and the
''' assembly version.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub MainFormLoadsWithItsHeaderLine()
        UI.Run(Sub()
                   ' A new instance is used here, not the shared default form that Editor.Fresh
                   ' resets.
                   Dim editor As New Global.Ethaba.Ethaba()
                   editor.Show()
                   UI.Pump(Nothing, 200)
                   editor.Hide()
                   Assert.Equal(editor.CodeHeader, editor.Code_rtf.Text)
                   Assert.StartsWith("\\Ethaba Version = '", editor.CodeHeader)
                   editor.Code_rtf.Select(0, editor.CommentsMarker.Length)
                   Assert.Equal(editor.CommentColour, editor.Code_rtf.SelectionColor)
                   Assert.Equal(New Version(1, 4, 0, 0), GetType(Global.Ethaba.Ethaba).Assembly.GetName().Version)
               End Sub)
    End Sub

End Class
