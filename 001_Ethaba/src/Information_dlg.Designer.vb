<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Information_dlg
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Information_dlg))
        Me.EthabaIcon_pic = New System.Windows.Forms.PictureBox()
        Me.Ethaba_lbl = New System.Windows.Forms.Label()
        Me.Description_txt = New System.Windows.Forms.TextBox()
        Me.Sponsor_lnk = New System.Windows.Forms.LinkLabel()
        CType(Me.EthabaIcon_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'EthabaIcon_pic
        '
        Me.EthabaIcon_pic.Image = Global.Ethaba.My.Resources.Resources.ICO256
        Me.EthabaIcon_pic.Location = New System.Drawing.Point(142, 15)
        Me.EthabaIcon_pic.Name = "EthabaIcon_pic"
        Me.EthabaIcon_pic.Size = New System.Drawing.Size(124, 124)
        Me.EthabaIcon_pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.EthabaIcon_pic.TabIndex = 0
        Me.EthabaIcon_pic.TabStop = False
        '
        'Ethaba_lbl
        '
        Me.Ethaba_lbl.AutoSize = True
        Me.Ethaba_lbl.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ethaba_lbl.ForeColor = System.Drawing.Color.DimGray
        Me.Ethaba_lbl.Location = New System.Drawing.Point(178, 149)
        Me.Ethaba_lbl.Name = "Ethaba_lbl"
        Me.Ethaba_lbl.Size = New System.Drawing.Size(53, 18)
        Me.Ethaba_lbl.TabIndex = 1
        Me.Ethaba_lbl.Text = "Ethaba"
        '
        'Description_txt
        '
        Me.Description_txt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Description_txt.BackColor = System.Drawing.SystemColors.Control
        Me.Description_txt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Description_txt.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Description_txt.ForeColor = System.Drawing.Color.DarkGray
        Me.Description_txt.Location = New System.Drawing.Point(12, 176)
        Me.Description_txt.Multiline = True
        Me.Description_txt.Name = "Description_txt"
        Me.Description_txt.ReadOnly = True
        Me.Description_txt.Size = New System.Drawing.Size(390, 132)
        Me.Description_txt.TabIndex = 2
        Me.Description_txt.TabStop = False
        Me.Description_txt.Text = resources.GetString("Description_txt.Text")
        Me.Description_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sponsor_lnk
        '
        Me.Sponsor_lnk.ActiveLinkColor = System.Drawing.Color.DarkGray
        Me.Sponsor_lnk.AutoSize = True
        Me.Sponsor_lnk.LinkColor = System.Drawing.Color.DimGray
        Me.Sponsor_lnk.Location = New System.Drawing.Point(12, 298)
        Me.Sponsor_lnk.Name = "Sponsor_lnk"
        Me.Sponsor_lnk.Size = New System.Drawing.Size(127, 13)
        Me.Sponsor_lnk.TabIndex = 3
        Me.Sponsor_lnk.TabStop = True
        Me.Sponsor_lnk.Text = "Great Web Hosting Offer"
        '
        'Information_dlg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(414, 320)
        Me.Controls.Add(Me.Sponsor_lnk)
        Me.Controls.Add(Me.Description_txt)
        Me.Controls.Add(Me.Ethaba_lbl)
        Me.Controls.Add(Me.EthabaIcon_pic)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Information_dlg"
        Me.Padding = New System.Windows.Forms.Padding(9)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "About Ethaba"
        Me.TopMost = True
        CType(Me.EthabaIcon_pic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents EthabaIcon_pic As System.Windows.Forms.PictureBox
    Friend WithEvents Ethaba_lbl As System.Windows.Forms.Label
    Friend WithEvents Description_txt As System.Windows.Forms.TextBox
    Friend WithEvents Sponsor_lnk As System.Windows.Forms.LinkLabel
End Class
