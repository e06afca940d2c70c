<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main_frm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main_frm))
        Me.Main_mst = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResourcesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SupportDocsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewPopularMapsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.WebHostingOfferToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DisplayName_txt = New System.Windows.Forms.TextBox()
        Me.DisplayName_lbl = New System.Windows.Forms.Label()
        Me.General_gbx = New System.Windows.Forms.GroupBox()
        Me.ChooseTheme_btn = New System.Windows.Forms.Button()
        Me.ChooseLoadImage_btn = New System.Windows.Forms.Button()
        Me.LoadImage_txt = New System.Windows.Forms.TextBox()
        Me.LoadImage_lbl = New System.Windows.Forms.Label()
        Me.Background_txt = New System.Windows.Forms.TextBox()
        Me.BG_lbl = New System.Windows.Forms.Label()
        Me.Description_txt = New System.Windows.Forms.TextBox()
        Me.Description_lbl = New System.Windows.Forms.Label()
        Me.Icon_gbx = New System.Windows.Forms.GroupBox()
        Me.ChooseIcon_btn = New System.Windows.Forms.Button()
        Me.Summary_txt = New System.Windows.Forms.TextBox()
        Me.Summary_lbl = New System.Windows.Forms.Label()
        Me.IconSource_txt = New System.Windows.Forms.TextBox()
        Me.IconSrc_lbl = New System.Windows.Forms.Label()
        Me.Strip_tst = New System.Windows.Forms.ToolStrip()
        Me.Open_ots = New System.Windows.Forms.ToolStripButton()
        Me.Save_ots = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Delete_pic = New System.Windows.Forms.ToolStripButton()
        Me.Main_mst.SuspendLayout()
        Me.General_gbx.SuspendLayout()
        Me.Icon_gbx.SuspendLayout()
        Me.Strip_tst.SuspendLayout()
        Me.SuspendLayout()
        '
        'Main_mst
        '
        Me.Main_mst.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ResourcesToolStripMenuItem})
        Me.Main_mst.Location = New System.Drawing.Point(0, 0)
        Me.Main_mst.Name = "Main_mst"
        Me.Main_mst.Size = New System.Drawing.Size(645, 24)
        Me.Main_mst.TabIndex = 0
        Me.Main_mst.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.toolStripSeparator, Me.SaveToolStripMenuItem, Me.toolStripSeparator2, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Image = CType(resources.GetObject("OpenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.OpenToolStripMenuItem.Text = "&Open"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(143, 6)
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Image = CType(resources.GetObject("SaveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.SaveToolStripMenuItem.Text = "&Save"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(143, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'ResourcesToolStripMenuItem
        '
        Me.ResourcesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SupportDocsToolStripMenuItem, Me.ViewPopularMapsToolStripMenuItem, Me.ToolStripSeparator3, Me.WebHostingOfferToolStripMenuItem})
        Me.ResourcesToolStripMenuItem.Name = "ResourcesToolStripMenuItem"
        Me.ResourcesToolStripMenuItem.Size = New System.Drawing.Size(72, 20)
        Me.ResourcesToolStripMenuItem.Text = "&Resources"
        '
        'SupportDocsToolStripMenuItem
        '
        Me.SupportDocsToolStripMenuItem.Image = My.Resources.Resources.documents_16
        Me.SupportDocsToolStripMenuItem.Name = "SupportDocsToolStripMenuItem"
        Me.SupportDocsToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.SupportDocsToolStripMenuItem.Text = "&Support Docs"
        '
        'ViewPopularMapsToolStripMenuItem
        '
        Me.ViewPopularMapsToolStripMenuItem.Image = CType(resources.GetObject("ViewPopularMapsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ViewPopularMapsToolStripMenuItem.Name = "ViewPopularMapsToolStripMenuItem"
        Me.ViewPopularMapsToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.ViewPopularMapsToolStripMenuItem.Text = "&Get Popular Maps"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(170, 6)
        '
        'WebHostingOfferToolStripMenuItem
        '
        Me.WebHostingOfferToolStripMenuItem.Image = My.Resources.Resources.home_16
        Me.WebHostingOfferToolStripMenuItem.Name = "WebHostingOfferToolStripMenuItem"
        Me.WebHostingOfferToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.WebHostingOfferToolStripMenuItem.Text = "&Web Hosting Offer"
        '
        'DisplayName_txt
        '
        Me.DisplayName_txt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DisplayName_txt.Location = New System.Drawing.Point(98, 20)
        Me.DisplayName_txt.Name = "DisplayName_txt"
        Me.DisplayName_txt.Size = New System.Drawing.Size(510, 21)
        Me.DisplayName_txt.TabIndex = 0
        '
        'DisplayName_lbl
        '
        Me.DisplayName_lbl.AutoSize = True
        Me.DisplayName_lbl.Location = New System.Drawing.Point(17, 23)
        Me.DisplayName_lbl.Name = "DisplayName_lbl"
        Me.DisplayName_lbl.Size = New System.Drawing.Size(75, 13)
        Me.DisplayName_lbl.TabIndex = 2
        Me.DisplayName_lbl.Text = "Display Name:"
        '
        'General_gbx
        '
        Me.General_gbx.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.General_gbx.Controls.Add(Me.ChooseTheme_btn)
        Me.General_gbx.Controls.Add(Me.ChooseLoadImage_btn)
        Me.General_gbx.Controls.Add(Me.LoadImage_txt)
        Me.General_gbx.Controls.Add(Me.LoadImage_lbl)
        Me.General_gbx.Controls.Add(Me.Background_txt)
        Me.General_gbx.Controls.Add(Me.BG_lbl)
        Me.General_gbx.Controls.Add(Me.Description_txt)
        Me.General_gbx.Controls.Add(Me.Description_lbl)
        Me.General_gbx.Controls.Add(Me.DisplayName_txt)
        Me.General_gbx.Controls.Add(Me.DisplayName_lbl)
        Me.General_gbx.Location = New System.Drawing.Point(12, 52)
        Me.General_gbx.Name = "General_gbx"
        Me.General_gbx.Size = New System.Drawing.Size(621, 207)
        Me.General_gbx.TabIndex = 3
        Me.General_gbx.TabStop = False
        Me.General_gbx.Text = "General"
        '
        'ChooseTheme_btn
        '
        Me.ChooseTheme_btn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChooseTheme_btn.Location = New System.Drawing.Point(533, 166)
        Me.ChooseTheme_btn.Name = "ChooseTheme_btn"
        Me.ChooseTheme_btn.Size = New System.Drawing.Size(75, 23)
        Me.ChooseTheme_btn.TabIndex = 9
        Me.ChooseTheme_btn.TabStop = False
        Me.ChooseTheme_btn.Text = "Choose..."
        Me.ChooseTheme_btn.UseVisualStyleBackColor = True
        '
        'ChooseLoadImage_btn
        '
        Me.ChooseLoadImage_btn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChooseLoadImage_btn.Location = New System.Drawing.Point(533, 139)
        Me.ChooseLoadImage_btn.Name = "ChooseLoadImage_btn"
        Me.ChooseLoadImage_btn.Size = New System.Drawing.Size(75, 23)
        Me.ChooseLoadImage_btn.TabIndex = 6
        Me.ChooseLoadImage_btn.TabStop = False
        Me.ChooseLoadImage_btn.Text = "Choose..."
        Me.ChooseLoadImage_btn.UseVisualStyleBackColor = True
        '
        'LoadImage_txt
        '
        Me.LoadImage_txt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LoadImage_txt.Location = New System.Drawing.Point(98, 141)
        Me.LoadImage_txt.Name = "LoadImage_txt"
        Me.LoadImage_txt.Size = New System.Drawing.Size(429, 21)
        Me.LoadImage_txt.TabIndex = 2
        '
        'LoadImage_lbl
        '
        Me.LoadImage_lbl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LoadImage_lbl.AutoSize = True
        Me.LoadImage_lbl.Location = New System.Drawing.Point(25, 144)
        Me.LoadImage_lbl.Name = "LoadImage_lbl"
        Me.LoadImage_lbl.Size = New System.Drawing.Size(67, 13)
        Me.LoadImage_lbl.TabIndex = 7
        Me.LoadImage_lbl.Text = "Load Image:"
        '
        'Background_txt
        '
        Me.Background_txt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Background_txt.Location = New System.Drawing.Point(98, 168)
        Me.Background_txt.Name = "Background_txt"
        Me.Background_txt.Size = New System.Drawing.Size(429, 21)
        Me.Background_txt.TabIndex = 3
        '
        'BG_lbl
        '
        Me.BG_lbl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BG_lbl.AutoSize = True
        Me.BG_lbl.Location = New System.Drawing.Point(35, 171)
        Me.BG_lbl.Name = "BG_lbl"
        Me.BG_lbl.Size = New System.Drawing.Size(57, 13)
        Me.BG_lbl.TabIndex = 5
        Me.BG_lbl.Text = "BG Image:"
        '
        'Description_txt
        '
        Me.Description_txt.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Description_txt.Location = New System.Drawing.Point(98, 47)
        Me.Description_txt.Multiline = True
        Me.Description_txt.Name = "Description_txt"
        Me.Description_txt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Description_txt.Size = New System.Drawing.Size(510, 88)
        Me.Description_txt.TabIndex = 1
        '
        'Description_lbl
        '
        Me.Description_lbl.AutoSize = True
        Me.Description_lbl.Location = New System.Drawing.Point(28, 50)
        Me.Description_lbl.Name = "Description_lbl"
        Me.Description_lbl.Size = New System.Drawing.Size(64, 13)
        Me.Description_lbl.TabIndex = 3
        Me.Description_lbl.Text = "Description:"
        '
        'Icon_gbx
        '
        Me.Icon_gbx.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Icon_gbx.Controls.Add(Me.ChooseIcon_btn)
        Me.Icon_gbx.Controls.Add(Me.Summary_txt)
        Me.Icon_gbx.Controls.Add(Me.Summary_lbl)
        Me.Icon_gbx.Controls.Add(Me.IconSource_txt)
        Me.Icon_gbx.Controls.Add(Me.IconSrc_lbl)
        Me.Icon_gbx.Location = New System.Drawing.Point(12, 265)
        Me.Icon_gbx.Name = "Icon_gbx"
        Me.Icon_gbx.Size = New System.Drawing.Size(621, 185)
        Me.Icon_gbx.TabIndex = 4
        Me.Icon_gbx.TabStop = False
        Me.Icon_gbx.Text = "Icon"
        '
        'ChooseIcon_btn
        '
        Me.ChooseIcon_btn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChooseIcon_btn.Location = New System.Drawing.Point(533, 19)
        Me.ChooseIcon_btn.Name = "ChooseIcon_btn"
        Me.ChooseIcon_btn.Size = New System.Drawing.Size(75, 23)
        Me.ChooseIcon_btn.TabIndex = 5
        Me.ChooseIcon_btn.TabStop = False
        Me.ChooseIcon_btn.Text = "Choose..."
        Me.ChooseIcon_btn.UseVisualStyleBackColor = True
        '
        'Summary_txt
        '
        Me.Summary_txt.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Summary_txt.Location = New System.Drawing.Point(98, 48)
        Me.Summary_txt.Multiline = True
        Me.Summary_txt.Name = "Summary_txt"
        Me.Summary_txt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Summary_txt.Size = New System.Drawing.Size(510, 119)
        Me.Summary_txt.TabIndex = 5
        '
        'Summary_lbl
        '
        Me.Summary_lbl.AutoSize = True
        Me.Summary_lbl.Location = New System.Drawing.Point(37, 51)
        Me.Summary_lbl.Name = "Summary_lbl"
        Me.Summary_lbl.Size = New System.Drawing.Size(55, 13)
        Me.Summary_lbl.TabIndex = 3
        Me.Summary_lbl.Text = "Summary:"
        '
        'IconSource_txt
        '
        Me.IconSource_txt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IconSource_txt.Location = New System.Drawing.Point(98, 20)
        Me.IconSource_txt.Name = "IconSource_txt"
        Me.IconSource_txt.Size = New System.Drawing.Size(429, 21)
        Me.IconSource_txt.TabIndex = 4
        '
        'IconSrc_lbl
        '
        Me.IconSrc_lbl.AutoSize = True
        Me.IconSrc_lbl.Location = New System.Drawing.Point(24, 24)
        Me.IconSrc_lbl.Name = "IconSrc_lbl"
        Me.IconSrc_lbl.Size = New System.Drawing.Size(68, 13)
        Me.IconSrc_lbl.TabIndex = 0
        Me.IconSrc_lbl.Text = "Icon Source:"
        '
        'Strip_tst
        '
        Me.Strip_tst.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Open_ots, Me.Save_ots, Me.toolStripSeparator1, Me.Delete_pic})
        Me.Strip_tst.Location = New System.Drawing.Point(0, 24)
        Me.Strip_tst.Name = "Strip_tst"
        Me.Strip_tst.Size = New System.Drawing.Size(645, 25)
        Me.Strip_tst.TabIndex = 5
        Me.Strip_tst.Text = "ToolStrip1"
        '
        'Open_ots
        '
        Me.Open_ots.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Open_ots.Image = CType(resources.GetObject("Open_ots.Image"), System.Drawing.Image)
        Me.Open_ots.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Open_ots.Name = "Open_ots"
        Me.Open_ots.Size = New System.Drawing.Size(23, 22)
        Me.Open_ots.Text = "&Open"
        Me.Open_ots.ToolTipText = "Open a map for editing"
        '
        'Save_ots
        '
        Me.Save_ots.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Save_ots.Image = CType(resources.GetObject("Save_ots.Image"), System.Drawing.Image)
        Me.Save_ots.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Save_ots.Name = "Save_ots"
        Me.Save_ots.Size = New System.Drawing.Size(23, 22)
        Me.Save_ots.Text = "&Save"
        Me.Save_ots.ToolTipText = "Save the modifications"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'Delete_pic
        '
        Me.Delete_pic.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Delete_pic.Image = My.Resources.Resources.trash_16
        Me.Delete_pic.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Delete_pic.Name = "Delete_pic"
        Me.Delete_pic.Size = New System.Drawing.Size(23, 22)
        Me.Delete_pic.Text = "Delete"
        Me.Delete_pic.ToolTipText = "Trash this map!"
        '
        'Main_frm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(645, 462)
        Me.Controls.Add(Me.Strip_tst)
        Me.Controls.Add(Me.Icon_gbx)
        Me.Controls.Add(Me.General_gbx)
        Me.Controls.Add(Me.Main_mst)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.Main_mst
        Me.Name = "Main_frm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Capybara 1.4"
        Me.Main_mst.ResumeLayout(False)
        Me.Main_mst.PerformLayout()
        Me.General_gbx.ResumeLayout(False)
        Me.General_gbx.PerformLayout()
        Me.Icon_gbx.ResumeLayout(False)
        Me.Icon_gbx.PerformLayout()
        Me.Strip_tst.ResumeLayout(False)
        Me.Strip_tst.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Main_mst As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DisplayName_txt As System.Windows.Forms.TextBox
    Friend WithEvents DisplayName_lbl As System.Windows.Forms.Label
    Friend WithEvents General_gbx As System.Windows.Forms.GroupBox
    Friend WithEvents Description_txt As System.Windows.Forms.TextBox
    Friend WithEvents Description_lbl As System.Windows.Forms.Label
    Friend WithEvents Background_txt As System.Windows.Forms.TextBox
    Friend WithEvents BG_lbl As System.Windows.Forms.Label
    Friend WithEvents Icon_gbx As System.Windows.Forms.GroupBox
    Friend WithEvents LoadImage_txt As System.Windows.Forms.TextBox
    Friend WithEvents LoadImage_lbl As System.Windows.Forms.Label
    Friend WithEvents Summary_lbl As System.Windows.Forms.Label
    Friend WithEvents IconSource_txt As System.Windows.Forms.TextBox
    Friend WithEvents IconSrc_lbl As System.Windows.Forms.Label
    Friend WithEvents Summary_txt As System.Windows.Forms.TextBox
    Friend WithEvents ChooseIcon_btn As System.Windows.Forms.Button
    Friend WithEvents ChooseLoadImage_btn As System.Windows.Forms.Button
    Friend WithEvents ChooseTheme_btn As System.Windows.Forms.Button
    Friend WithEvents Strip_tst As System.Windows.Forms.ToolStrip
    Friend WithEvents Open_ots As System.Windows.Forms.ToolStripButton
    Friend WithEvents Save_ots As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Delete_pic As System.Windows.Forms.ToolStripButton
    Friend WithEvents ResourcesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SupportDocsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewPopularMapsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents WebHostingOfferToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
