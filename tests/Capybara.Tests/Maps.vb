Imports System.IO

''' <summary>Map folders and files that the tests make, and the program's main form opened on them.</summary>
Public Module Maps

    Public ReadOnly Folder As String = NewFolder()

    Public Function NewFolder() As String
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "capybara-tests", Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(path)
        Return path
    End Function

    ''' <summary>Writes a map info file as the game has them, with its attributes in SaveFile's order.</summary>
    Public Function Write(ByVal name As String, ByVal summary As String, ByVal icon As String, ByVal display As String, ByVal description As String, ByVal background As String, ByVal load As String) As String
        Dim file As String = Path.Combine(Folder, name & ".xml")
        IO.File.WriteAllText(file, "<?xml version = ""1.0"" encoding = ""UTF-8""?>" & vbCrLf & "<mapinfo" & vbCrLf &
            "detailsText = """ & summary & """" & vbCrLf & "imagepath = """ & icon & """" & vbCrLf & "displayname = """ & display & """" & vbCrLf &
            "cannotReplace = """"" & vbCrLf & "loadDetailsText = """ & description & """" & vbCrLf & "loadBackground = """ & background & """>" & vbCrLf &
            "<loadss>" & load & "</loadss>" & vbCrLf & "</mapinfo>")
        Return file
    End Function

    ''' <summary>A handler for the Select Map window that picks the named map and clicks OK.</summary>
    Public Function Pick(ByVal name As String) As Action(Of Form)
        Return Sub(dialog)
                   Dim picker As Global.Capybara.SelectMap = CType(dialog, Global.Capybara.SelectMap)
                   picker.Refresh_btn.PerformClick()
                   picker.Maps_lsv.Items.Cast(Of ListViewItem).Single(Function(item) item.Text = name).Selected = True
                   UI.Click(dialog, "OK")
               End Sub
    End Function

    ''' <summary>The main form, started as the program starts it, with the named map opened through File > Open.</summary>
    Public Function Opened(ByVal name As String) As Global.Capybara.Main_frm
        Dim main As Global.Capybara.Main_frm = Global.Capybara.My.MyProject.Forms.Main_frm
        If Not main.Visible Then
            Global.Capybara.My.MyProject.Forms.SelectMap.RMDir = Folder
            UI.WhenModal(Pick(name))
            main.Show()
        Else
            If main.CurFileURL = "" Then UI.WhenModal(Pick(name)) Else UI.WhenModal(Sub(box) UI.Click(box, "No"), Pick(name))
            main.OpenToolStripMenuItem.PerformClick()
        End If
        UI.Pump(Nothing, 50)
        Return main
    End Function

End Module
