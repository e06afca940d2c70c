<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Basics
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Basics))
        Me.Browser_wbr = New System.Windows.Forms.WebBrowser()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Advanced_pic = New System.Windows.Forms.PictureBox()
        Me.Variables_pic = New System.Windows.Forms.PictureBox()
        Me.Functions_pic = New System.Windows.Forms.PictureBox()
        Me.Rules_pic = New System.Windows.Forms.PictureBox()
        Me.Print_pic = New System.Windows.Forms.PictureBox()
        Me.Info_ttp = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Advanced_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Variables_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Functions_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rules_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Print_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Browser_wbr
        '
        Me.Browser_wbr.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Browser_wbr.IsWebBrowserContextMenuEnabled = False
        Me.Browser_wbr.Location = New System.Drawing.Point(-1, 44)
        Me.Browser_wbr.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Browser_wbr.Name = "Browser_wbr"
        Me.Browser_wbr.Size = New System.Drawing.Size(695, 431)
        Me.Browser_wbr.TabIndex = 5
        Me.Browser_wbr.TabStop = False
        Me.Browser_wbr.Url = New System.Uri("", System.UriKind.Relative)
        Me.Browser_wbr.WebBrowserShortcutsEnabled = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(-6, 39)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(700, 5)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 6
        Me.PictureBox1.TabStop = False
        '
        'Advanced_pic
        '
        Me.Advanced_pic.Image = CType(resources.GetObject("Advanced_pic.Image"), System.Drawing.Image)
        Me.Advanced_pic.Location = New System.Drawing.Point(476, 12)
        Me.Advanced_pic.Name = "Advanced_pic"
        Me.Advanced_pic.Size = New System.Drawing.Size(121, 29)
        Me.Advanced_pic.TabIndex = 14
        Me.Advanced_pic.TabStop = False
        '
        'Variables_pic
        '
        Me.Variables_pic.Image = CType(resources.GetObject("Variables_pic.Image"), System.Drawing.Image)
        Me.Variables_pic.Location = New System.Drawing.Point(349, 12)
        Me.Variables_pic.Name = "Variables_pic"
        Me.Variables_pic.Size = New System.Drawing.Size(121, 29)
        Me.Variables_pic.TabIndex = 13
        Me.Variables_pic.TabStop = False
        '
        'Functions_pic
        '
        Me.Functions_pic.Image = CType(resources.GetObject("Functions_pic.Image"), System.Drawing.Image)
        Me.Functions_pic.Location = New System.Drawing.Point(222, 12)
        Me.Functions_pic.Name = "Functions_pic"
        Me.Functions_pic.Size = New System.Drawing.Size(121, 29)
        Me.Functions_pic.TabIndex = 12
        Me.Functions_pic.TabStop = False
        '
        'Rules_pic
        '
        Me.Rules_pic.Image = Global.Ethaba.My.Resources.Resources.RulesTAB_S
        Me.Rules_pic.Location = New System.Drawing.Point(95, 12)
        Me.Rules_pic.Name = "Rules_pic"
        Me.Rules_pic.Size = New System.Drawing.Size(121, 29)
        Me.Rules_pic.TabIndex = 11
        Me.Rules_pic.TabStop = False
        '
        'Print_pic
        '
        Me.Print_pic.Image = Global.Ethaba.My.Resources.Resources.PrintTAB
        Me.Print_pic.Location = New System.Drawing.Point(603, 12)
        Me.Print_pic.Name = "Print_pic"
        Me.Print_pic.Size = New System.Drawing.Size(34, 29)
        Me.Print_pic.TabIndex = 15
        Me.Print_pic.TabStop = False
        Me.Info_ttp.SetToolTip(Me.Print_pic, "Print this webpage")
        '
        'Basics
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(694, 475)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Browser_wbr)
        Me.Controls.Add(Me.Advanced_pic)
        Me.Controls.Add(Me.Variables_pic)
        Me.Controls.Add(Me.Functions_pic)
        Me.Controls.Add(Me.Rules_pic)
        Me.Controls.Add(Me.Print_pic)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Basics"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Support - The Basics"
        Me.TopMost = True
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Advanced_pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Variables_pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Functions_pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rules_pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Print_pic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Browser_wbr As System.Windows.Forms.WebBrowser
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Advanced_pic As System.Windows.Forms.PictureBox
    Friend WithEvents Variables_pic As System.Windows.Forms.PictureBox
    Friend WithEvents Functions_pic As System.Windows.Forms.PictureBox
    Friend WithEvents Rules_pic As System.Windows.Forms.PictureBox
    Friend WithEvents Print_pic As System.Windows.Forms.PictureBox
    Friend WithEvents Info_ttp As System.Windows.Forms.ToolTip
End Class
