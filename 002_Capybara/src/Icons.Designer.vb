<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Icons
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Selective Breeding", 20)
        Dim ListViewItem7 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Gill Nets", 9)
        Dim ListViewItem8 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Seed Drill", 19)
        Dim ListViewItem9 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Armor Plating", 0)
        Dim ListViewItem10 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Carronade", 4)
        Dim ListViewItem11 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Long Lines", 14)
        Dim ListViewItem12 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Steel Traps", 25)
        Dim ListViewItem13 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Mercantilism", 17)
        Dim ListViewItem14 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Gas Lighting", 8)
        Dim ListViewItem15 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Town Watch", 26)
        Dim ListViewItem16 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Bastion", 2)
        Dim ListViewItem17 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Artificial Fertilizer", 1)
        Dim ListViewItem18 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Circular Saw", 6)
        Dim ListViewItem19 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Heated Shot", 11)
        Dim ListViewItem20 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Infantry Breastplate", 13)
        Dim ListViewItem21 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Cavalry Cuirass", 5)
        Dim ListViewItem22 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Grape Shot", 10)
        Dim ListViewItem23 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Revetment", 18)
        Dim ListViewItem24 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Star Fort", 23)
        Dim ListViewItem25 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Steam Power", 24)
        Dim ListViewItem26 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Homsteading", 12)
        Dim ListViewItem27 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Water Power", 27)
        Dim ListViewItem28 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Mass Production", 16)
        Dim ListViewItem29 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Standing Army", 22)
        Dim ListViewItem30 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Mass Cavalry", 15)
        Dim ListViewItem31 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Spies", 21)
        Dim ListViewItem32 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Deforestation", 7)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Icons))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.URL_txt = New System.Windows.Forms.TextBox()
        Me.Icons_lsv = New System.Windows.Forms.ListView()
        Me.Icons_ils = New System.Windows.Forms.ImageList(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(332, 306)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'URL_txt
        '
        Me.URL_txt.Location = New System.Drawing.Point(12, 311)
        Me.URL_txt.Name = "URL_txt"
        Me.URL_txt.Size = New System.Drawing.Size(314, 21)
        Me.URL_txt.TabIndex = 1
        '
        'Icons_lsv
        '
        Me.Icons_lsv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icons_lsv.ForeColor = System.Drawing.Color.Black
        Me.Icons_lsv.HideSelection = False
        Me.Icons_lsv.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem7, ListViewItem8, ListViewItem9, ListViewItem10, ListViewItem11, ListViewItem12, ListViewItem13, ListViewItem14, ListViewItem15, ListViewItem16, ListViewItem17, ListViewItem18, ListViewItem19, ListViewItem20, ListViewItem21, ListViewItem22, ListViewItem23, ListViewItem24, ListViewItem25, ListViewItem26, ListViewItem27, ListViewItem28, ListViewItem29, ListViewItem30, ListViewItem31, ListViewItem32})
        Me.Icons_lsv.LargeImageList = Me.Icons_ils
        Me.Icons_lsv.Location = New System.Drawing.Point(12, 12)
        Me.Icons_lsv.MultiSelect = False
        Me.Icons_lsv.Name = "Icons_lsv"
        Me.Icons_lsv.Size = New System.Drawing.Size(466, 288)
        Me.Icons_lsv.TabIndex = 2
        Me.Icons_lsv.UseCompatibleStateImageBehavior = False
        '
        'Icons_ils
        '
        Me.Icons_ils.ImageStream = CType(resources.GetObject("Icons_ils.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Icons_ils.TransparentColor = System.Drawing.Color.Transparent
        Me.Icons_ils.Images.SetKeyName(0, "armor_plating.JPG")
        Me.Icons_ils.Images.SetKeyName(1, "artificial_fertilizer.JPG")
        Me.Icons_ils.Images.SetKeyName(2, "bastion.JPG")
        Me.Icons_ils.Images.SetKeyName(3, "black_watch.JPG")
        Me.Icons_ils.Images.SetKeyName(4, "carronade.JPG")
        Me.Icons_ils.Images.SetKeyName(5, "cavalry_cuirass.JPG")
        Me.Icons_ils.Images.SetKeyName(6, "circular_saw.JPG")
        Me.Icons_ils.Images.SetKeyName(7, "deforestation.JPG")
        Me.Icons_ils.Images.SetKeyName(8, "gas_lighting.JPG")
        Me.Icons_ils.Images.SetKeyName(9, "gill_nets.JPG")
        Me.Icons_ils.Images.SetKeyName(10, "grape_shot.JPG")
        Me.Icons_ils.Images.SetKeyName(11, "heated_shot.JPG")
        Me.Icons_ils.Images.SetKeyName(12, "homesteading.JPG")
        Me.Icons_ils.Images.SetKeyName(13, "infantry_breastplate.JPG")
        Me.Icons_ils.Images.SetKeyName(14, "long_lines.JPG")
        Me.Icons_ils.Images.SetKeyName(15, "mass_cavalry.JPG")
        Me.Icons_ils.Images.SetKeyName(16, "mass_production.JPG")
        Me.Icons_ils.Images.SetKeyName(17, "mercantilism.JPG")
        Me.Icons_ils.Images.SetKeyName(18, "revetment.JPG")
        Me.Icons_ils.Images.SetKeyName(19, "seed_drill.JPG")
        Me.Icons_ils.Images.SetKeyName(20, "selective_breeding.JPG")
        Me.Icons_ils.Images.SetKeyName(21, "spies.JPG")
        Me.Icons_ils.Images.SetKeyName(22, "standing_army.JPG")
        Me.Icons_ils.Images.SetKeyName(23, "star_fort.JPG")
        Me.Icons_ils.Images.SetKeyName(24, "steam_power.JPG")
        Me.Icons_ils.Images.SetKeyName(25, "steel_traps.JPG")
        Me.Icons_ils.Images.SetKeyName(26, "town_watch.JPG")
        Me.Icons_ils.Images.SetKeyName(27, "water_power.JPG")
        '
        'Icons
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(490, 347)
        Me.Controls.Add(Me.Icons_lsv)
        Me.Controls.Add(Me.URL_txt)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Icons"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Icons"
        Me.TopMost = True
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents URL_txt As System.Windows.Forms.TextBox
    Friend WithEvents Icons_lsv As System.Windows.Forms.ListView
    Friend WithEvents Icons_ils As System.Windows.Forms.ImageList
End Class
