<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Options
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_btn = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Options_tbc = New System.Windows.Forms.TabControl()
        Me.Colours_tpg = New System.Windows.Forms.TabPage()
        Me.Colours_gbx = New System.Windows.Forms.GroupBox()
        Me.HighlightSyntax_chk = New System.Windows.Forms.CheckBox()
        Me.Display_pic = New System.Windows.Forms.PictureBox()
        Me.Reset_btn = New System.Windows.Forms.Button()
        Me.Choose_btn = New System.Windows.Forms.Button()
        Me.Objects_lbx = New System.Windows.Forms.ListBox()
        Me.Settings_tpg = New System.Windows.Forms.TabPage()
        Me.Fonts_gbx = New System.Windows.Forms.GroupBox()
        Me.FontReset_btn = New System.Windows.Forms.Button()
        Me.Font_lbl = New System.Windows.Forms.Label()
        Me.ChooseFont_btn = New System.Windows.Forms.Button()
        Me.Settings_gbx = New System.Windows.Forms.GroupBox()
        Me.Interval_nud = New System.Windows.Forms.NumericUpDown()
        Me.Interval_lbl = New System.Windows.Forms.Label()
        Me.Colours_cdg = New System.Windows.Forms.ColorDialog()
        Me.Fonts_fdg = New System.Windows.Forms.FontDialog()
        Me.Sponsor_lnk = New System.Windows.Forms.LinkLabel()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Options_tbc.SuspendLayout()
        Me.Colours_tpg.SuspendLayout()
        Me.Colours_gbx.SuspendLayout()
        CType(Me.Display_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Settings_tpg.SuspendLayout()
        Me.Fonts_gbx.SuspendLayout()
        Me.Settings_gbx.SuspendLayout()
        CType(Me.Interval_nud, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_btn, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(188, 231)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_btn
        '
        Me.OK_btn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_btn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.OK_btn.Location = New System.Drawing.Point(3, 3)
        Me.OK_btn.Name = "OK_btn"
        Me.OK_btn.Size = New System.Drawing.Size(67, 23)
        Me.OK_btn.TabIndex = 2
        Me.OK_btn.Text = "&OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "&Cancel"
        '
        'Options_tbc
        '
        Me.Options_tbc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Options_tbc.Controls.Add(Me.Colours_tpg)
        Me.Options_tbc.Controls.Add(Me.Settings_tpg)
        Me.Options_tbc.Location = New System.Drawing.Point(12, 12)
        Me.Options_tbc.Name = "Options_tbc"
        Me.Options_tbc.SelectedIndex = 0
        Me.Options_tbc.Size = New System.Drawing.Size(322, 211)
        Me.Options_tbc.TabIndex = 1
        '
        'Colours_tpg
        '
        Me.Colours_tpg.Controls.Add(Me.Colours_gbx)
        Me.Colours_tpg.Location = New System.Drawing.Point(4, 22)
        Me.Colours_tpg.Name = "Colours_tpg"
        Me.Colours_tpg.Padding = New System.Windows.Forms.Padding(3)
        Me.Colours_tpg.Size = New System.Drawing.Size(314, 185)
        Me.Colours_tpg.TabIndex = 0
        Me.Colours_tpg.Text = "Colours"
        Me.Colours_tpg.UseVisualStyleBackColor = True
        '
        'Colours_gbx
        '
        Me.Colours_gbx.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Colours_gbx.Controls.Add(Me.HighlightSyntax_chk)
        Me.Colours_gbx.Controls.Add(Me.Display_pic)
        Me.Colours_gbx.Controls.Add(Me.Reset_btn)
        Me.Colours_gbx.Controls.Add(Me.Choose_btn)
        Me.Colours_gbx.Controls.Add(Me.Objects_lbx)
        Me.Colours_gbx.Location = New System.Drawing.Point(6, 6)
        Me.Colours_gbx.Name = "Colours_gbx"
        Me.Colours_gbx.Size = New System.Drawing.Size(302, 172)
        Me.Colours_gbx.TabIndex = 0
        Me.Colours_gbx.TabStop = False
        Me.Colours_gbx.Text = "Colours"
        '
        'HighlightSyntax_chk
        '
        Me.HighlightSyntax_chk.AutoSize = True
        Me.HighlightSyntax_chk.Checked = True
        Me.HighlightSyntax_chk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.HighlightSyntax_chk.Location = New System.Drawing.Point(10, 23)
        Me.HighlightSyntax_chk.Name = "HighlightSyntax_chk"
        Me.HighlightSyntax_chk.Size = New System.Drawing.Size(104, 17)
        Me.HighlightSyntax_chk.TabIndex = 4
        Me.HighlightSyntax_chk.Text = "Highlight Syntax"
        Me.HighlightSyntax_chk.UseVisualStyleBackColor = True
        '
        'Display_pic
        '
        Me.Display_pic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Display_pic.Location = New System.Drawing.Point(9, 139)
        Me.Display_pic.Name = "Display_pic"
        Me.Display_pic.Size = New System.Drawing.Size(72, 20)
        Me.Display_pic.TabIndex = 3
        Me.Display_pic.TabStop = False
        '
        'Reset_btn
        '
        Me.Reset_btn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Reset_btn.Location = New System.Drawing.Point(87, 137)
        Me.Reset_btn.Name = "Reset_btn"
        Me.Reset_btn.Size = New System.Drawing.Size(76, 23)
        Me.Reset_btn.TabIndex = 2
        Me.Reset_btn.Text = "Reset"
        Me.Reset_btn.UseVisualStyleBackColor = True
        '
        'Choose_btn
        '
        Me.Choose_btn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Choose_btn.Location = New System.Drawing.Point(169, 137)
        Me.Choose_btn.Name = "Choose_btn"
        Me.Choose_btn.Size = New System.Drawing.Size(123, 23)
        Me.Choose_btn.TabIndex = 1
        Me.Choose_btn.Text = "Choose Colour..."
        Me.Choose_btn.UseVisualStyleBackColor = True
        '
        'Objects_lbx
        '
        Me.Objects_lbx.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Objects_lbx.FormattingEnabled = True
        Me.Objects_lbx.Items.AddRange(New Object() {"Functions", "Variables", "Keys", "Comments"})
        Me.Objects_lbx.Location = New System.Drawing.Point(9, 48)
        Me.Objects_lbx.Name = "Objects_lbx"
        Me.Objects_lbx.Size = New System.Drawing.Size(283, 82)
        Me.Objects_lbx.TabIndex = 0
        '
        'Settings_tpg
        '
        Me.Settings_tpg.Controls.Add(Me.Fonts_gbx)
        Me.Settings_tpg.Controls.Add(Me.Settings_gbx)
        Me.Settings_tpg.Location = New System.Drawing.Point(4, 22)
        Me.Settings_tpg.Name = "Settings_tpg"
        Me.Settings_tpg.Padding = New System.Windows.Forms.Padding(3)
        Me.Settings_tpg.Size = New System.Drawing.Size(314, 185)
        Me.Settings_tpg.TabIndex = 1
        Me.Settings_tpg.Text = "Settings"
        Me.Settings_tpg.UseVisualStyleBackColor = True
        '
        'Fonts_gbx
        '
        Me.Fonts_gbx.Controls.Add(Me.FontReset_btn)
        Me.Fonts_gbx.Controls.Add(Me.Font_lbl)
        Me.Fonts_gbx.Controls.Add(Me.ChooseFont_btn)
        Me.Fonts_gbx.Location = New System.Drawing.Point(6, 72)
        Me.Fonts_gbx.Name = "Fonts_gbx"
        Me.Fonts_gbx.Size = New System.Drawing.Size(302, 78)
        Me.Fonts_gbx.TabIndex = 2
        Me.Fonts_gbx.TabStop = False
        Me.Fonts_gbx.Text = "Fonts"
        '
        'FontReset_btn
        '
        Me.FontReset_btn.Enabled = False
        Me.FontReset_btn.Location = New System.Drawing.Point(12, 40)
        Me.FontReset_btn.Name = "FontReset_btn"
        Me.FontReset_btn.Size = New System.Drawing.Size(69, 23)
        Me.FontReset_btn.TabIndex = 3
        Me.FontReset_btn.Text = "Reset"
        Me.FontReset_btn.UseVisualStyleBackColor = True
        '
        'Font_lbl
        '
        Me.Font_lbl.AutoSize = True
        Me.Font_lbl.Location = New System.Drawing.Point(14, 20)
        Me.Font_lbl.Name = "Font_lbl"
        Me.Font_lbl.Size = New System.Drawing.Size(172, 13)
        Me.Font_lbl.TabIndex = 1
        Me.Font_lbl.Text = "Please select a font for the editor."
        '
        'ChooseFont_btn
        '
        Me.ChooseFont_btn.Location = New System.Drawing.Point(87, 40)
        Me.ChooseFont_btn.Name = "ChooseFont_btn"
        Me.ChooseFont_btn.Size = New System.Drawing.Size(81, 23)
        Me.ChooseFont_btn.TabIndex = 0
        Me.ChooseFont_btn.Text = "Choose...."
        Me.ChooseFont_btn.UseVisualStyleBackColor = True
        '
        'Settings_gbx
        '
        Me.Settings_gbx.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Settings_gbx.Controls.Add(Me.Interval_nud)
        Me.Settings_gbx.Controls.Add(Me.Interval_lbl)
        Me.Settings_gbx.Location = New System.Drawing.Point(6, 6)
        Me.Settings_gbx.Name = "Settings_gbx"
        Me.Settings_gbx.Size = New System.Drawing.Size(302, 60)
        Me.Settings_gbx.TabIndex = 0
        Me.Settings_gbx.TabStop = False
        Me.Settings_gbx.Text = "Settings"
        '
        'Interval_nud
        '
        Me.Interval_nud.Location = New System.Drawing.Point(126, 21)
        Me.Interval_nud.Maximum = New Decimal(New Integer() {1000000000, 0, 0, 0})
        Me.Interval_nud.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Interval_nud.Name = "Interval_nud"
        Me.Interval_nud.Size = New System.Drawing.Size(160, 21)
        Me.Interval_nud.TabIndex = 1
        Me.Interval_nud.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'Interval_lbl
        '
        Me.Interval_lbl.AutoSize = True
        Me.Interval_lbl.Location = New System.Drawing.Point(17, 25)
        Me.Interval_lbl.Name = "Interval_lbl"
        Me.Interval_lbl.Size = New System.Drawing.Size(103, 13)
        Me.Interval_lbl.TabIndex = 0
        Me.Interval_lbl.Text = "Processing Interval:"
        '
        'Fonts_fdg
        '
        Me.Fonts_fdg.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fonts_fdg.FontMustExist = True
        '
        'Sponsor_lnk
        '
        Me.Sponsor_lnk.ActiveLinkColor = System.Drawing.Color.DarkGray
        Me.Sponsor_lnk.AutoSize = True
        Me.Sponsor_lnk.LinkColor = System.Drawing.Color.DimGray
        Me.Sponsor_lnk.Location = New System.Drawing.Point(12, 239)
        Me.Sponsor_lnk.Name = "Sponsor_lnk"
        Me.Sponsor_lnk.Size = New System.Drawing.Size(127, 13)
        Me.Sponsor_lnk.TabIndex = 4
        Me.Sponsor_lnk.TabStop = True
        Me.Sponsor_lnk.Text = "Great Web Hosting Offer"
        '
        'Options
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(346, 272)
        Me.Controls.Add(Me.Sponsor_lnk)
        Me.Controls.Add(Me.Options_tbc)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Options"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Options"
        Me.TopMost = True
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Options_tbc.ResumeLayout(False)
        Me.Colours_tpg.ResumeLayout(False)
        Me.Colours_gbx.ResumeLayout(False)
        Me.Colours_gbx.PerformLayout()
        CType(Me.Display_pic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Settings_tpg.ResumeLayout(False)
        Me.Fonts_gbx.ResumeLayout(False)
        Me.Fonts_gbx.PerformLayout()
        Me.Settings_gbx.ResumeLayout(False)
        Me.Settings_gbx.PerformLayout()
        CType(Me.Interval_nud, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Options_tbc As System.Windows.Forms.TabControl
    Friend WithEvents Colours_tpg As System.Windows.Forms.TabPage
    Friend WithEvents Settings_tpg As System.Windows.Forms.TabPage
    Friend WithEvents Colours_gbx As System.Windows.Forms.GroupBox
    Friend WithEvents Objects_lbx As System.Windows.Forms.ListBox
    Friend WithEvents Choose_btn As System.Windows.Forms.Button
    Friend WithEvents Colours_cdg As System.Windows.Forms.ColorDialog
    Friend WithEvents Reset_btn As System.Windows.Forms.Button
    Friend WithEvents Display_pic As System.Windows.Forms.PictureBox
    Friend WithEvents Settings_gbx As System.Windows.Forms.GroupBox
    Friend WithEvents Interval_nud As System.Windows.Forms.NumericUpDown
    Friend WithEvents Interval_lbl As System.Windows.Forms.Label
    Friend WithEvents OK_btn As System.Windows.Forms.Button
    Friend WithEvents Fonts_fdg As System.Windows.Forms.FontDialog
    Friend WithEvents Fonts_gbx As System.Windows.Forms.GroupBox
    Friend WithEvents FontReset_btn As System.Windows.Forms.Button
    Friend WithEvents Font_lbl As System.Windows.Forms.Label
    Friend WithEvents ChooseFont_btn As System.Windows.Forms.Button
    Friend WithEvents HighlightSyntax_chk As System.Windows.Forms.CheckBox
    Friend WithEvents Sponsor_lnk As System.Windows.Forms.LinkLabel

End Class
