<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Support_dlg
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
        Me.Contact_btn = New System.Windows.Forms.Button()
        Me.Section_cmb = New System.Windows.Forms.ComboBox()
        Me.SupportDoc_txt = New System.Windows.Forms.TextBox()
        Me.Title_txt = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Contact_btn
        '
        Me.Contact_btn.Location = New System.Drawing.Point(420, 289)
        Me.Contact_btn.Name = "Contact_btn"
        Me.Contact_btn.Size = New System.Drawing.Size(82, 23)
        Me.Contact_btn.TabIndex = 0
        Me.Contact_btn.TabStop = False
        Me.Contact_btn.Text = "&Contact Us"
        Me.Contact_btn.UseVisualStyleBackColor = True
        '
        'Section_cmb
        '
        Me.Section_cmb.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Section_cmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Section_cmb.FormattingEnabled = True
        Me.Section_cmb.Items.AddRange(New Object() {"Welcome", "Field Explanation", "Popular Maps"})
        Me.Section_cmb.Location = New System.Drawing.Point(223, 290)
        Me.Section_cmb.Name = "Section_cmb"
        Me.Section_cmb.Size = New System.Drawing.Size(191, 21)
        Me.Section_cmb.TabIndex = 1
        Me.Section_cmb.TabStop = False
        '
        'SupportDoc_txt
        '
        Me.SupportDoc_txt.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SupportDoc_txt.BackColor = System.Drawing.SystemColors.Control
        Me.SupportDoc_txt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SupportDoc_txt.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SupportDoc_txt.ForeColor = System.Drawing.Color.DimGray
        Me.SupportDoc_txt.Location = New System.Drawing.Point(12, 38)
        Me.SupportDoc_txt.Multiline = True
        Me.SupportDoc_txt.Name = "SupportDoc_txt"
        Me.SupportDoc_txt.ReadOnly = True
        Me.SupportDoc_txt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SupportDoc_txt.Size = New System.Drawing.Size(490, 245)
        Me.SupportDoc_txt.TabIndex = 2
        Me.SupportDoc_txt.TabStop = False
        Me.SupportDoc_txt.Text = "Welcome to Support Docs"
        Me.SupportDoc_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Title_txt
        '
        Me.Title_txt.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Title_txt.BackColor = System.Drawing.SystemColors.Control
        Me.Title_txt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Title_txt.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Title_txt.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Title_txt.ForeColor = System.Drawing.Color.Black
        Me.Title_txt.Location = New System.Drawing.Point(12, 12)
        Me.Title_txt.Name = "Title_txt"
        Me.Title_txt.ReadOnly = True
        Me.Title_txt.Size = New System.Drawing.Size(477, 20)
        Me.Title_txt.TabIndex = 3
        Me.Title_txt.TabStop = False
        Me.Title_txt.Text = "Welcome"
        Me.Title_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Support_dlg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(514, 324)
        Me.Controls.Add(Me.Title_txt)
        Me.Controls.Add(Me.SupportDoc_txt)
        Me.Controls.Add(Me.Section_cmb)
        Me.Controls.Add(Me.Contact_btn)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Support_dlg"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Support"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Contact_btn As System.Windows.Forms.Button
    Friend WithEvents Section_cmb As System.Windows.Forms.ComboBox
    Friend WithEvents SupportDoc_txt As System.Windows.Forms.TextBox
    Friend WithEvents Title_txt As System.Windows.Forms.TextBox

End Class
