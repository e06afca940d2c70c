''' <summary>
''' Shows help pages in an embedded web browser, chosen by clicking four picture tabs: Rules,
''' Functions, Variables and Advanced. Each tab handler first calls SetTabs to redraw the tab strip,
''' then points the browser at that section's page. Loading the form opens the Rules section, and a
''' print picture prints the page the browser currently shows.
''' </summary>
Public Class Basics

    Private Sub Close_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sets an image on all four tabs on every call, so the previously highlighted tab goes back to
    ''' its plain image; the "_S" resources are the highlighted ones. A string matching none of the
    ''' four names leaves every tab image unchanged.
    ''' </summary>
    Public Sub SetTabs(ByVal Selected As String)

        Select Case Selected

            Case "Rules"
                Rules_pic.Image = My.Resources.RulesTAB_S 'Highlighted
                Advanced_pic.Image = My.Resources.AdvancedTAB
                Functions_pic.Image = My.Resources.FunctionsTAB
                Variables_pic.Image = My.Resources.VariablesTAB
            Case "Functions"
                Functions_pic.Image = My.Resources.FunctionsTAB_S
                Variables_pic.Image = My.Resources.VariablesTAB
                Advanced_pic.Image = My.Resources.AdvancedTAB
                Rules_pic.Image = My.Resources.RulesTAB1
            Case "Variables"
                Variables_pic.Image = My.Resources.VariablesTAB_S
                Rules_pic.Image = My.Resources.RulesTAB1
                Advanced_pic.Image = My.Resources.AdvancedTAB
                Functions_pic.Image = My.Resources.FunctionsTAB
            Case "Advanced"
                Advanced_pic.Image = My.Resources.AdvancedTAB_S
                Variables_pic.Image = My.Resources.VariablesTAB
                Rules_pic.Image = My.Resources.RulesTAB1
                Functions_pic.Image = My.Resources.FunctionsTAB

        End Select

    End Sub

    Private Sub Rules_pic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rules_pic.Click
        ' The tab strip is redrawn before navigation starts, so the highlight changes even while
        ' the page is still loading.
        SetTabs("Rules")
        Browser_wbr.Navigate("http://www.help-host.example/ethaba/HelpRules.html")

    End Sub

    Private Sub Functions_pic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Functions_pic.Click
        SetTabs("Functions")
        Browser_wbr.Navigate("http://www.help-host.example/ethaba/FunctionMainPage.html")
    End Sub

    Private Sub Variables_pic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Variables_pic.Click
        SetTabs("Variables")
        Browser_wbr.Navigate("http://www.help-host.example/ethaba/HelpVariables.html")
    End Sub

    Private Sub Advanced_pic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Advanced_pic.Click
        SetTabs("Advanced")
        Browser_wbr.Navigate("http://www.help-host.example/ethaba/HelpAdvanced.html")
    End Sub

    Private Sub Basics_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Repeats the Rules tab's two steps, so the form opens with Rules highlighted and its page
        ' loading.
        SetTabs("Rules")
        Browser_wbr.Navigate("http://www.help-host.example/ethaba/HelpRules.html")

    End Sub

    Private Sub Print_pic_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Print_pic.MouseDown
        ' Showing the "_D" image while the button is held, and the plain image on release, gives
        ' the print picture a pressed look.
        Print_pic.Image = My.Resources.PrintTAB_D
    End Sub

    Private Sub Print_pic_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Print_pic.MouseUp
        Print_pic.Image = My.Resources.PrintTAB
    End Sub

    Private Sub Print_pic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Print_pic.Click
        ' Prints the page last loaded into the browser, which is the selected section's page.
        Browser_wbr.Print()
    End Sub

End Class
