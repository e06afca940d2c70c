<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelectMap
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
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Maps_lsv = New System.Windows.Forms.ListView()
        Me.Name_cmn = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Size_cmn = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.LastModified_cmn = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Info_lbl = New System.Windows.Forms.Label()
        Me.Refresh_btn = New System.Windows.Forms.Button()
        Me.Browse_btn = New System.Windows.Forms.Button()
        Me.RMFinder_fbd = New System.Windows.Forms.FolderBrowserDialog()
        Me.Hosting_lnk = New System.Windows.Forms.LinkLabel()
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(268, 241)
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
        'Maps_lsv
        '
        Me.Maps_lsv.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Maps_lsv.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Name_cmn, Me.Size_cmn, Me.LastModified_cmn})
        Me.Maps_lsv.FullRowSelect = True
        Me.Maps_lsv.Location = New System.Drawing.Point(12, 38)
        Me.Maps_lsv.MultiSelect = False
        Me.Maps_lsv.Name = "Maps_lsv"
        Me.Maps_lsv.Size = New System.Drawing.Size(402, 197)
        Me.Maps_lsv.TabIndex = 1
        Me.Maps_lsv.UseCompatibleStateImageBehavior = False
        Me.Maps_lsv.View = System.Windows.Forms.View.Details
        '
        'Name_cmn
        '
        Me.Name_cmn.Text = "Name"
        Me.Name_cmn.Width = 167
        '
        'Size_cmn
        '
        Me.Size_cmn.Text = "Size (kb)"
        Me.Size_cmn.Width = 97
        '
        'LastModified_cmn
        '
        Me.LastModified_cmn.Text = "Last Modified"
        Me.LastModified_cmn.Width = 133
        '
        'Info_lbl
        '
        Me.Info_lbl.AutoSize = True
        Me.Info_lbl.Location = New System.Drawing.Point(12, 12)
        Me.Info_lbl.Name = "Info_lbl"
        Me.Info_lbl.Size = New System.Drawing.Size(245, 13)
        Me.Info_lbl.TabIndex = 2
        Me.Info_lbl.Text = "To edit a map, please select it from the list below."
        '
        'Refresh_btn
        '
        Me.Refresh_btn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Refresh_btn.Location = New System.Drawing.Point(12, 244)
        Me.Refresh_btn.Name = "Refresh_btn"
        Me.Refresh_btn.Size = New System.Drawing.Size(75, 23)
        Me.Refresh_btn.TabIndex = 3
        Me.Refresh_btn.Text = "Refresh"
        Me.Refresh_btn.UseVisualStyleBackColor = True
        '
        'Browse_btn
        '
        Me.Browse_btn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Browse_btn.Location = New System.Drawing.Point(93, 244)
        Me.Browse_btn.Name = "Browse_btn"
        Me.Browse_btn.Size = New System.Drawing.Size(79, 23)
        Me.Browse_btn.TabIndex = 4
        Me.Browse_btn.Text = "Browse..."
        Me.Browse_btn.UseVisualStyleBackColor = True
        '
        'RMFinder_fbd
        '
        Me.RMFinder_fbd.Description = "Locate the AoE3 'RM' folder."
        '
        'Hosting_lnk
        '
        Me.Hosting_lnk.ActiveLinkColor = System.Drawing.Color.Silver
        Me.Hosting_lnk.AutoSize = True
        Me.Hosting_lnk.LinkColor = System.Drawing.Color.DimGray
        Me.Hosting_lnk.Location = New System.Drawing.Point(12, 282)
        Me.Hosting_lnk.Name = "Hosting_lnk"
        Me.Hosting_lnk.Size = New System.Drawing.Size(271, 13)
        Me.Hosting_lnk.TabIndex = 5
        Me.Hosting_lnk.TabStop = True
        Me.Hosting_lnk.Text = "Awesome Hosting, Great Prices at DreamHost - $50 off"
        '
        'SelectMap
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(426, 309)
        Me.Controls.Add(Me.Hosting_lnk)
        Me.Controls.Add(Me.Browse_btn)
        Me.Controls.Add(Me.Refresh_btn)
        Me.Controls.Add(Me.Info_lbl)
        Me.Controls.Add(Me.Maps_lsv)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SelectMap"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Select Map"
        Me.TopMost = True
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Maps_lsv As System.Windows.Forms.ListView
    Friend WithEvents Name_cmn As System.Windows.Forms.ColumnHeader
    Friend WithEvents Size_cmn As System.Windows.Forms.ColumnHeader
    Friend WithEvents Info_lbl As System.Windows.Forms.Label
    Friend WithEvents Refresh_btn As System.Windows.Forms.Button
    Friend WithEvents Browse_btn As System.Windows.Forms.Button
    Friend WithEvents RMFinder_fbd As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents LastModified_cmn As System.Windows.Forms.ColumnHeader
    Friend WithEvents Hosting_lnk As System.Windows.Forms.LinkLabel

End Class
