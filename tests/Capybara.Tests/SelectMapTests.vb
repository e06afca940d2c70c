Imports System.IO
Imports Xunit

Public Class SelectMapTests

    <Fact>
    Public Sub ListsTheXmlMapsOfTheFolder()
        Dim folder As String = Maps.NewFolder()
        File.WriteAllText(Path.Combine(folder, "Plains.xml"), "<mapinfo />")
        File.WriteAllText(Path.Combine(folder, "Lakes.xml"), "<mapinfo />")
        File.WriteAllText(Path.Combine(folder, "Lakes.xs"), "")
        UI.Run(Sub()
                   Dim picker As Global.Capybara.SelectMap = Global.Capybara.My.MyProject.Forms.SelectMap
                   picker.RMDir = folder
                   Dim listed As New List(Of String)
                   UI.WhenModal(Sub(dialog)
                                    For Each item As ListViewItem In picker.Maps_lsv.Items
                                        listed.Add(item.Text)
                                    Next
                                    UI.Click(dialog, "Cancel")
                                End Sub)
                   Assert.Equal(DialogResult.Cancel, picker.ShowDialog())
                   listed.Sort()
                   Assert.Equal({"Lakes", "Plains"}, listed)
               End Sub)
    End Sub

End Class
