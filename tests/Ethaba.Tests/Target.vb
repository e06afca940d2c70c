''' <summary>A window for the script commands to act on: a text box, a button and a drag area.</summary>
Public Class Target
    Inherits Form

    Public ReadOnly Box As New TextBox With {.Location = New Point(10, 10), .Width = 200}
    Public ReadOnly Knob As New Button With {.Location = New Point(10, 40), .Size = New Size(80, 30), .Text = "Knob"}
    Public ReadOnly Pad As New Panel With {.Location = New Point(10, 80), .Size = New Size(200, 100), .BackColor = Color.White}
    Public ReadOnly Events As New List(Of String)

    Public Sub New()
        StartPosition = FormStartPosition.Manual
        Location = New Point(700, 500)
        ClientSize = New Size(220, 190)
        Controls.AddRange({Box, Knob, Pad})
        AddHandler Knob.Click, Sub() Events.Add("click")
        AddHandler Knob.MouseDown, Sub(s, e) Events.Add("down " & e.Button.ToString())
        AddHandler Pad.MouseDown, Sub(s, e) Events.Add("pad down " & e.Location.ToString())
        AddHandler Pad.MouseUp, Sub(s, e) Events.Add("pad up " & e.Location.ToString())
    End Sub

    ''' <summary>Shows the window, brings the pointer over it and gives the text box the focus.</summary>
    Public Shared Function Focused(ByVal editor As Global.Ethaba.Ethaba, ByVal text As String) As Target
        Dim t As New Target()
        t.Show()
        UI.Pump(Nothing, 100)
        Dim p As Point = t.Box.PointToScreen(New Point(5, 5))
        editor.SetCursorPos(p.X, p.Y)
        t.Activate()
        t.Box.Text = text
        t.Box.Focus()
        t.Box.Select(text.Length, 0)
        UI.Pump(Function() Form.ActiveForm Is t, 2000)
        Return t
    End Function

    Public Function Screen(ByVal c As Control, ByVal x As Integer, ByVal y As Integer) As Point
        Return c.PointToScreen(New Point(x, y))
    End Function
End Class
