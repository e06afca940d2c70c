Imports System.IO
Imports Xunit

Public Class SelectMapTests

    <Fact>
    Public Sub ListsTheXmlMapsOfTheFolderAndRefreshes()
        Dim folder As String = Maps.NewFolder()
        ' At 1024 bytes per kB, 3584 bytes is 3.5 kB and 2560 is 2.5 kB; the asserted 4 and 2 show
        ' that halves round to the even number.
        File.WriteAllBytes(Path.Combine(folder, "Plains.xml"), New Byte(3583) {})
        File.WriteAllBytes(Path.Combine(folder, "Lakes.xml"), New Byte(2559) {})
        ' Lakes.xs is not an .xml file, so it gets no row; only three maps are expected.
        File.WriteAllText(Path.Combine(folder, "Lakes.xs"), "")
        UI.Run(Sub()
                   Dim picker As Global.Capybara.SelectMap = Global.Capybara.My.MyProject.Forms.SelectMap
                   picker.RMDir = folder
                   Dim rows As New List(Of String)
                   UI.WhenModal(Sub(dialog)
                                    picker.Refresh_btn.PerformClick()
                                    ' Hills.xml is written between the two refreshes, so only the
                                    ' second refresh finds it, with size 0. Getting exactly three
                                    ' rows shows that a refresh lists the folder afresh, with no
                                    ' rows doubled from the first refresh.
                                    File.WriteAllText(Path.Combine(folder, "Hills.xml"), "")
                                    picker.Refresh_btn.PerformClick()
                                    For Each item As ListViewItem In picker.Maps_lsv.Items
                                        rows.Add(item.Text & " " & item.SubItems(1).Text & " " & item.SubItems(2).Text)
                                    Next
                                    UI.Click(dialog, "Cancel")
                                End Sub)
                   Assert.Equal(DialogResult.Cancel, picker.ShowDialog())
                   ' Sorting makes the comparison independent of the order in which the list shows
                   ' the files.
                   rows.Sort()
                   ' The third column is the file's last write time in the default ToString
                   ' format.
                   Dim changed = Function(name As String) File.GetLastWriteTime(Path.Combine(folder, name & ".xml")).ToString()
                   Assert.Equal({"Hills 0 " & changed("Hills"), "Lakes 2 " & changed("Lakes"), "Plains 4 " & changed("Plains")}, rows)
               End Sub)
    End Sub

    <Fact>
    Public Sub OkWithNoMapSelectedKeepsTheWindowOpen()
        UI.Run(Sub()
                   Dim picker As Global.Capybara.SelectMap = Global.Capybara.My.MyProject.Forms.SelectMap
                   picker.RMDir = Maps.Folder
                   Dim captions As New List(Of String)
                   UI.WhenModal(Sub(dialog)
                                    picker.Maps_lsv.SelectedItems.Clear()
                                    ' With nothing selected, OK brings up a "Map not selected"
                                    ' box. This inner handler is set before the click so that it
                                    ' answers that box, and the picker is still visible
                                    ' afterwards.
                                    UI.WhenModal(UI.Answer("OK", captions))
                                    UI.Click(dialog, "OK")
                                    Assert.True(dialog.Visible)
                                    UI.Click(dialog, "Cancel")
                                End Sub)
                   picker.ShowDialog()
                   Assert.Equal({"Map not selected"}, captions)
               End Sub)
    End Sub

    <Fact>
    Public Sub AMissingFolderBringsTheFolderPrompt()
        Dim found As String = Maps.NewFolder()
        File.WriteAllText(Path.Combine(found, "Found.xml"), "")
        UI.Run(Sub()
                   ' A fresh SelectMap is used rather than the shared one from My.MyProject.Forms,
                   ' so changing RMDir here leaves the shared form's folder alone.
                   Dim picker As New Global.Capybara.SelectMap()
                   picker.RMDir = Path.Combine(found, "missing")
                   ' The folder browser starts at found, so clicking OK in it chooses that folder.
                   picker.RMFinder_fbd.SelectedPath = found
                   Dim prompt As Form = Nothing
                   ' The windows are expected in order: the picker itself first, then the folder
                   ' prompt, then the folder browser.
                   UI.WhenModal(Sub(shown) Assert.Same(picker, shown),
                                Sub(dialog)
                                    prompt = dialog
                                    UI.Click(dialog, "OK")
                                End Sub,
                                Sub(browser)
                                    ' Pumping messages for 500 ms gives the browser time to come
                                    ' up before OK is clicked.
                                    UI.Pump(Nothing, 500)
                                    UI.Click(browser, "OK")
                                    ' BeginInvoke queues the Cancel on the picker's message loop,
                                    ' so it runs after the browser has closed and ends ShowDialog.
                                    picker.BeginInvoke(Sub() UI.Click(picker, "Cancel"))
                                End Sub)
                   picker.ShowDialog()
                   Assert.IsType(Of Global.Capybara.FolderPrompt_dlg)(prompt)
                   ' RMDir takes the folder chosen in the browser, and the list is filled from
                   ' that folder.
                   Assert.Equal(found, picker.RMDir)
                   Assert.Equal("Found", picker.Maps_lsv.Items(0).Text)
               End Sub)
    End Sub

End Class
