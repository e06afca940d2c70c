' Lists the XML map files in a random-map folder and lets the user pick one; OK closes the dialog
' only when a row is selected. The folder starts under the user's Documents. If it is missing at
' load, the user is prompted and then shown a folder browser, and declining either one ends the
' application. LoadMaps rebuilds the list from the current folder, and Refresh and Browse call it
' again.
Imports System.IO

Public Class SelectMap

    ''' <summary>
    ''' This field is public, so a caller can preset the folder before showing the dialog. Load
    ''' replaces it only when the folder does not exist.
    ''' </summary>
    Public RMDir As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments _
    & "\My Games\Age of Empires 3\RM"

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' OK is refused while nothing is selected, so an OK result always comes with a selected
        ' row.
        If Maps_lsv.SelectedItems.Count = 0 Then
            MsgBox("Please select a map and click 'OK'", MsgBoxStyle.Exclamation, "Map not selected")
        Else
            DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub SelectMap_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Not Directory.Exists(RMDir) Then
            If FolderPrompt_dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                If RMFinder_fbd.ShowDialog = Windows.Forms.DialogResult.OK Then
                    If RMFinder_fbd.SelectedPath <> "" Then
                        RMDir = RMFinder_fbd.SelectedPath
                    End If
                Else
                    End
                End If
            Else
                End
            End If
        End If
        LoadMaps()
    End Sub

    Public Sub LoadMaps()
        ' Clearing first stops repeated calls from Refresh or Browse from stacking duplicate rows.
        Maps_lsv.Items.Clear()

        Dim MyDirectoryInfo As New DirectoryInfo(RMDir)
        'Get all files with a name matching "*.xml".
        Dim Files As System.IO.FileInfo() = MyDirectoryInfo.GetFiles("*.xml")

        'Cycle through the found files.
        Dim FileInfo As System.IO.FileInfo
        For Each FileInfo In Files

            'Add the file to the list.
            Dim MapItem As New ListViewItem
            ' The size is in whole kilobytes, using Math.Round's default round-to-even. For
            ' example, 1536 bytes gives 1.5, which rounds to 2, and 2560 bytes gives 2.5, which
            ' also rounds to 2.
            Dim Size As String = Math.Round(FileInfo.Length / 1024).ToString

            ' Replace is case-sensitive, so a file named "Map.XML", which the pattern still
            ' matches, keeps its extension in the list.
            MapItem.Text = FileInfo.Name.Replace(".xml", "")
            MapItem.SubItems.Add(Size)
            MapItem.SubItems.Add(FileInfo.LastWriteTime)

            Maps_lsv.Items.Add(MapItem)
        Next FileInfo
    End Sub

    Private Sub Refresh_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Refresh_btn.Click
        LoadMaps()
    End Sub

    Private Sub Browse_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Browse_btn.Click
        If RMFinder_fbd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If RMFinder_fbd.SelectedPath <> "" Then
                RMDir = RMFinder_fbd.SelectedPath
                LoadMaps()
            End If
        End If
    End Sub

    Private Sub Hosting_lnk_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Hosting_lnk.LinkClicked
        Main_frm.DoOffer()
    End Sub
End Class
