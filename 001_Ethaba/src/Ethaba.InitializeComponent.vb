Partial Public Class Ethaba
    Inherits System.Windows.Forms.Form

#Region " Designer code "

    ''' <summary>
    ''' Required method for Designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Ethaba))
        Me.Code_rtf = New System.Windows.Forms.RichTextBox
        Me.Code_ctx = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.FunctionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MouseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RightClickToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LeftClickToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MoveMouseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DragToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KeyboardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KeysToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EnterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BackspaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintScreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EscapeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EndToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HomeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ArrowKeysToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LeftToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DownToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CapsLockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BreakToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PageDownToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PageUpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FunctionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Functions_cmb = New System.Windows.Forms.ToolStripComboBox
        Me.WaitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WindowsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenWebsiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenFileFolderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteFolderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CreateFolderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PlayWAVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClipboardToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.IsClipboardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IsNotClipboardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClipboardContainsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClipboardDoesntContainToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StopTheScriptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VariableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DateAndTimeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RandomNumberToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UserNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClipboardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.Redo_tsm = New System.Windows.Forms.ToolStripMenuItem
        Me.Undo_tsm = New System.Windows.Forms.ToolStripMenuItem
        Me.Paste_tsm = New System.Windows.Forms.ToolStripMenuItem
        Me.Copy_tsm = New System.Windows.Forms.ToolStripMenuItem
        Me.Cut_tsm = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.SelectAll_tsm = New System.Windows.Forms.ToolStripMenuItem
        Me.Main_mst = New System.Windows.Forms.MenuStrip
        Me.File_mst = New System.Windows.Forms.ToolStripMenuItem
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Edit_mst = New System.Windows.Forms.ToolStripMenuItem
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RedoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InsertCoordsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StartStopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Tools_mst = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Help_mst = New System.Windows.Forms.ToolStripMenuItem
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.WebHostingOfferToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Main_tsp = New System.Windows.Forms.ToolStrip
        Me.New_pic = New System.Windows.Forms.ToolStripButton
        Me.Open_pic = New System.Windows.Forms.ToolStripButton
        Me.Save_pic = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.Cut_pic = New System.Windows.Forms.ToolStripButton
        Me.Copy_pic = New System.Windows.Forms.ToolStripButton
        Me.Paste_pic = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.Support_pic = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.PlayStop_pic = New System.Windows.Forms.ToolStripButton
        Me.Coords_lbl = New System.Windows.Forms.ToolStripLabel
        Me.Compile_tmr = New System.Windows.Forms.Timer(Me.components)
        Me.SaveCode_sfd = New System.Windows.Forms.SaveFileDialog
        Me.OpenCode_ofd = New System.Windows.Forms.OpenFileDialog
        Me.Coords_tmr = New System.Windows.Forms.Timer(Me.components)
        Me.Debug_txt = New System.Windows.Forms.TextBox
        Me.WavFile_ofd = New System.Windows.Forms.OpenFileDialog
        Me.File_ofd = New System.Windows.Forms.OpenFileDialog
        Me.Code_ctx.SuspendLayout()
        Me.Main_mst.SuspendLayout()
        Me.Main_tsp.SuspendLayout()
        Me.SuspendLayout()
        '
        'Code_rtf
        '
        Me.Code_rtf.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Code_rtf.ContextMenuStrip = Me.Code_ctx
        Me.Code_rtf.DetectUrls = False
        Me.Code_rtf.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Code_rtf.Location = New System.Drawing.Point(0, 52)
        Me.Code_rtf.Name = "Code_rtf"
        Me.Code_rtf.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.Code_rtf.Size = New System.Drawing.Size(665, 355)
        Me.Code_rtf.TabIndex = 0
        Me.Code_rtf.Text = ""
        '
        'Code_ctx
        '
        Me.Code_ctx.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Code_ctx.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FunctionToolStripMenuItem, Me.VariableToolStripMenuItem, Me.ToolStripSeparator9, Me.Redo_tsm, Me.Undo_tsm, Me.Paste_tsm, Me.Copy_tsm, Me.Cut_tsm, Me.ToolStripSeparator2, Me.SelectAll_tsm})
        Me.Code_ctx.Name = "Code_ctx"
        Me.Code_ctx.Size = New System.Drawing.Size(146, 192)
        '
        'FunctionToolStripMenuItem
        '
        Me.FunctionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MouseToolStripMenuItem, Me.KeyboardToolStripMenuItem, Me.WaitToolStripMenuItem, Me.WindowsToolStripMenuItem, Me.ClipboardToolStripMenuItem1, Me.StopTheScriptToolStripMenuItem})
        Me.FunctionToolStripMenuItem.Name = "FunctionToolStripMenuItem"
        Me.FunctionToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.FunctionToolStripMenuItem.Text = "&Functions"
        '
        'MouseToolStripMenuItem
        '
        Me.MouseToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RightClickToolStripMenuItem, Me.LeftClickToolStripMenuItem, Me.MoveMouseToolStripMenuItem, Me.DragToolStripMenuItem})
        Me.MouseToolStripMenuItem.Image = My.Resources.Resources.icon_10
        Me.MouseToolStripMenuItem.Name = "MouseToolStripMenuItem"
        Me.MouseToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.MouseToolStripMenuItem.Text = "&Mouse"
        '
        'RightClickToolStripMenuItem
        '
        Me.RightClickToolStripMenuItem.Image = My.Resources.Resources.icon_14
        Me.RightClickToolStripMenuItem.Name = "RightClickToolStripMenuItem"
        Me.RightClickToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.RightClickToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.RightClickToolStripMenuItem.Text = "Right Click"
        Me.RightClickToolStripMenuItem.ToolTipText = "Right click on the specified coordinates. "
        '
        'LeftClickToolStripMenuItem
        '
        Me.LeftClickToolStripMenuItem.Image = My.Resources.Resources.icon_14
        Me.LeftClickToolStripMenuItem.Name = "LeftClickToolStripMenuItem"
        Me.LeftClickToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.LeftClickToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.LeftClickToolStripMenuItem.Text = "Left Click"
        Me.LeftClickToolStripMenuItem.ToolTipText = "Right click on the specified coordinates. "
        '
        'MoveMouseToolStripMenuItem
        '
        Me.MoveMouseToolStripMenuItem.Image = My.Resources.Resources.icon_14
        Me.MoveMouseToolStripMenuItem.Name = "MoveMouseToolStripMenuItem"
        Me.MoveMouseToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.MoveMouseToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.MoveMouseToolStripMenuItem.Text = "Move Mouse"
        Me.MoveMouseToolStripMenuItem.ToolTipText = "Moves the cursor to specified coordinates, without clicking."
        '
        'DragToolStripMenuItem
        '
        Me.DragToolStripMenuItem.Image = My.Resources.Resources.icon_14
        Me.DragToolStripMenuItem.Name = "DragToolStripMenuItem"
        Me.DragToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.DragToolStripMenuItem.Text = "&Drag"
        Me.DragToolStripMenuItem.ToolTipText = "Clicks and drags from one set of coordinates to another."
        '
        'KeyboardToolStripMenuItem
        '
        Me.KeyboardToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TypeToolStripMenuItem, Me.KeysToolStripMenuItem})
        Me.KeyboardToolStripMenuItem.Image = My.Resources.Resources.icon_10
        Me.KeyboardToolStripMenuItem.Name = "KeyboardToolStripMenuItem"
        Me.KeyboardToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.KeyboardToolStripMenuItem.Text = "&Keyboard"
        '
        'TypeToolStripMenuItem
        '
        Me.TypeToolStripMenuItem.Image = My.Resources.Resources.icon_14
        Me.TypeToolStripMenuItem.Name = "TypeToolStripMenuItem"
        Me.TypeToolStripMenuItem.Size = New System.Drawing.Size(102, 22)
        Me.TypeToolStripMenuItem.Text = "Type"
        Me.TypeToolStripMenuItem.ToolTipText = "Type the specified message. "
        '
        'KeysToolStripMenuItem
        '
        Me.KeysToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnterToolStripMenuItem, Me.DeleteToolStripMenuItem, Me.BackspaceToolStripMenuItem, Me.PrintScreenToolStripMenuItem, Me.EscapeToolStripMenuItem, Me.EndToolStripMenuItem, Me.HomeToolStripMenuItem, Me.ArrowKeysToolStripMenuItem, Me.CapsLockToolStripMenuItem, Me.BreakToolStripMenuItem, Me.PageDownToolStripMenuItem, Me.PageUpToolStripMenuItem, Me.FunctionsToolStripMenuItem})
        Me.KeysToolStripMenuItem.Image = My.Resources.Resources.icon_10
        Me.KeysToolStripMenuItem.Name = "KeysToolStripMenuItem"
        Me.KeysToolStripMenuItem.Size = New System.Drawing.Size(102, 22)
        Me.KeysToolStripMenuItem.Text = "Keys"
        Me.KeysToolStripMenuItem.ToolTipText = "Presses a specified key, like enter or delete. "
        '
        'EnterToolStripMenuItem
        '
        Me.EnterToolStripMenuItem.Image = CType(resources.GetObject("EnterToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EnterToolStripMenuItem.Name = "EnterToolStripMenuItem"
        Me.EnterToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.EnterToolStripMenuItem.Text = "&Enter"
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.Image = CType(resources.GetObject("DeleteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.DeleteToolStripMenuItem.Text = "&Delete"
        '
        'BackspaceToolStripMenuItem
        '
        Me.BackspaceToolStripMenuItem.Image = CType(resources.GetObject("BackspaceToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BackspaceToolStripMenuItem.Name = "BackspaceToolStripMenuItem"
        Me.BackspaceToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.BackspaceToolStripMenuItem.Text = "&Backspace"
        '
        'PrintScreenToolStripMenuItem
        '
        Me.PrintScreenToolStripMenuItem.Image = CType(resources.GetObject("PrintScreenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintScreenToolStripMenuItem.Name = "PrintScreenToolStripMenuItem"
        Me.PrintScreenToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.PrintScreenToolStripMenuItem.Text = "&Print Screen"
        '
        'EscapeToolStripMenuItem
        '
        Me.EscapeToolStripMenuItem.Image = CType(resources.GetObject("EscapeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EscapeToolStripMenuItem.Name = "EscapeToolStripMenuItem"
        Me.EscapeToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.EscapeToolStripMenuItem.Text = "&Escape"
        '
        'EndToolStripMenuItem
        '
        Me.EndToolStripMenuItem.Image = CType(resources.GetObject("EndToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EndToolStripMenuItem.Name = "EndToolStripMenuItem"
        Me.EndToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.EndToolStripMenuItem.Text = "&End"
        '
        'HomeToolStripMenuItem
        '
        Me.HomeToolStripMenuItem.Image = CType(resources.GetObject("HomeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.HomeToolStripMenuItem.Name = "HomeToolStripMenuItem"
        Me.HomeToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.HomeToolStripMenuItem.Text = "&Home"
        '
        'ArrowKeysToolStripMenuItem
        '
        Me.ArrowKeysToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LeftToolStripMenuItem, Me.RightToolStripMenuItem, Me.UpToolStripMenuItem, Me.DownToolStripMenuItem})
        Me.ArrowKeysToolStripMenuItem.Image = My.Resources.Resources.icon_10
        Me.ArrowKeysToolStripMenuItem.Name = "ArrowKeysToolStripMenuItem"
        Me.ArrowKeysToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.ArrowKeysToolStripMenuItem.Text = "&Arrow Keys"
        '
        'LeftToolStripMenuItem
        '
        Me.LeftToolStripMenuItem.Image = CType(resources.GetObject("LeftToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LeftToolStripMenuItem.Name = "LeftToolStripMenuItem"
        Me.LeftToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.LeftToolStripMenuItem.Text = "&Left"
        '
        'RightToolStripMenuItem
        '
        Me.RightToolStripMenuItem.Image = CType(resources.GetObject("RightToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RightToolStripMenuItem.Name = "RightToolStripMenuItem"
        Me.RightToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.RightToolStripMenuItem.Text = "&Right"
        '
        'UpToolStripMenuItem
        '
        Me.UpToolStripMenuItem.Image = CType(resources.GetObject("UpToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UpToolStripMenuItem.Name = "UpToolStripMenuItem"
        Me.UpToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.UpToolStripMenuItem.Text = "&Up"
        '
        'DownToolStripMenuItem
        '
        Me.DownToolStripMenuItem.Image = CType(resources.GetObject("DownToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DownToolStripMenuItem.Name = "DownToolStripMenuItem"
        Me.DownToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.DownToolStripMenuItem.Text = "&Down"
        '
        'CapsLockToolStripMenuItem
        '
        Me.CapsLockToolStripMenuItem.Image = CType(resources.GetObject("CapsLockToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CapsLockToolStripMenuItem.Name = "CapsLockToolStripMenuItem"
        Me.CapsLockToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.CapsLockToolStripMenuItem.Text = "&Caps Lock"
        '
        'BreakToolStripMenuItem
        '
        Me.BreakToolStripMenuItem.Image = CType(resources.GetObject("BreakToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BreakToolStripMenuItem.Name = "BreakToolStripMenuItem"
        Me.BreakToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.BreakToolStripMenuItem.Text = "&Break"
        '
        'PageDownToolStripMenuItem
        '
        Me.PageDownToolStripMenuItem.Image = CType(resources.GetObject("PageDownToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PageDownToolStripMenuItem.Name = "PageDownToolStripMenuItem"
        Me.PageDownToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.PageDownToolStripMenuItem.Text = "&Page Down"
        '
        'PageUpToolStripMenuItem
        '
        Me.PageUpToolStripMenuItem.Image = CType(resources.GetObject("PageUpToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PageUpToolStripMenuItem.Name = "PageUpToolStripMenuItem"
        Me.PageUpToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.PageUpToolStripMenuItem.Text = "&Page Up"
        '
        'FunctionsToolStripMenuItem
        '
        Me.FunctionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Functions_cmb})
        Me.FunctionsToolStripMenuItem.Image = My.Resources.Resources.icon_10
        Me.FunctionsToolStripMenuItem.Name = "FunctionsToolStripMenuItem"
        Me.FunctionsToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.FunctionsToolStripMenuItem.Text = "&Function Keys"
        Me.FunctionsToolStripMenuItem.ToolTipText = "The function keys, F1, F2 etc."
        '
        'Functions_cmb
        '
        Me.Functions_cmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Functions_cmb.Items.AddRange(New Object() {"F1", "F2", "F3", "F4", "F5", "F6", "F7", "F8", "F9", "F10", "F11", "F12"})
        Me.Functions_cmb.Name = "Functions_cmb"
        Me.Functions_cmb.Size = New System.Drawing.Size(121, 23)
        '
        'WaitToolStripMenuItem
        '
        Me.WaitToolStripMenuItem.Image = My.Resources.Resources.icon_14
        Me.WaitToolStripMenuItem.Name = "WaitToolStripMenuItem"
        Me.WaitToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.WaitToolStripMenuItem.Text = "&Wait"
        Me.WaitToolStripMenuItem.ToolTipText = "Pause the automation process"
        '
        'WindowsToolStripMenuItem
        '
        Me.WindowsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenWebsiteToolStripMenuItem, Me.OpenFileFolderToolStripMenuItem, Me.DeleteFolderToolStripMenuItem, Me.DeleteFileToolStripMenuItem, Me.CreateFolderToolStripMenuItem, Me.PlayWAVToolStripMenuItem})
        Me.WindowsToolStripMenuItem.Image = My.Resources.Resources.icon_10
        Me.WindowsToolStripMenuItem.Name = "WindowsToolStripMenuItem"
        Me.WindowsToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.WindowsToolStripMenuItem.Text = "&Windows"
        '
        'OpenWebsiteToolStripMenuItem
        '
        Me.OpenWebsiteToolStripMenuItem.Image = My.Resources.Resources.icon_14
        Me.OpenWebsiteToolStripMenuItem.Name = "OpenWebsiteToolStripMenuItem"
        Me.OpenWebsiteToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.OpenWebsiteToolStripMenuItem.Text = "&Open Website"
        Me.OpenWebsiteToolStripMenuItem.ToolTipText = "Open a webpage in the default browser."
        '
        'OpenFileFolderToolStripMenuItem
        '
        Me.OpenFileFolderToolStripMenuItem.Image = My.Resources.Resources.icon_14
        Me.OpenFileFolderToolStripMenuItem.Name = "OpenFileFolderToolStripMenuItem"
        Me.OpenFileFolderToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.OpenFileFolderToolStripMenuItem.Text = "&Open File / Folder"
        Me.OpenFileFolderToolStripMenuItem.ToolTipText = "Opens a file or folder"
        '
        'DeleteFolderToolStripMenuItem
        '
        Me.DeleteFolderToolStripMenuItem.Image = My.Resources.Resources.icon_14
        Me.DeleteFolderToolStripMenuItem.Name = "DeleteFolderToolStripMenuItem"
        Me.DeleteFolderToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.DeleteFolderToolStripMenuItem.Text = "&Delete Folder"
        Me.DeleteFolderToolStripMenuItem.ToolTipText = "Deletes a folder, if it exists."
        '
        'DeleteFileToolStripMenuItem
        '
        Me.DeleteFileToolStripMenuItem.Image = My.Resources.Resources.icon_14
        Me.DeleteFileToolStripMenuItem.Name = "DeleteFileToolStripMenuItem"
        Me.DeleteFileToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.DeleteFileToolStripMenuItem.Text = "&Delete File"
        Me.DeleteFileToolStripMenuItem.ToolTipText = "Deletes a file, if it exists."
        '
        'CreateFolderToolStripMenuItem
        '
        Me.CreateFolderToolStripMenuItem.Image = My.Resources.Resources.icon_14
        Me.CreateFolderToolStripMenuItem.Name = "CreateFolderToolStripMenuItem"
        Me.CreateFolderToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.CreateFolderToolStripMenuItem.Text = "&Create Folder"
        Me.CreateFolderToolStripMenuItem.ToolTipText = "Creates a folder, if it doesn't already exist."
        '
        'PlayWAVToolStripMenuItem
        '
        Me.PlayWAVToolStripMenuItem.Image = My.Resources.Resources.icon_14
        Me.PlayWAVToolStripMenuItem.Name = "PlayWAVToolStripMenuItem"
        Me.PlayWAVToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.PlayWAVToolStripMenuItem.Text = "&Play WAV"
        '
        'ClipboardToolStripMenuItem1
        '
        Me.ClipboardToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IsClipboardToolStripMenuItem, Me.IsNotClipboardToolStripMenuItem, Me.ClipboardContainsToolStripMenuItem, Me.ClipboardDoesntContainToolStripMenuItem})
        Me.ClipboardToolStripMenuItem1.Image = My.Resources.Resources.icon_10
        Me.ClipboardToolStripMenuItem1.Name = "ClipboardToolStripMenuItem1"
        Me.ClipboardToolStripMenuItem1.Size = New System.Drawing.Size(158, 22)
        Me.ClipboardToolStripMenuItem1.Text = "&Clipboard"
        '
        'IsClipboardToolStripMenuItem
        '
        Me.IsClipboardToolStripMenuItem.Image = My.Resources.Resources.icon_11
        Me.IsClipboardToolStripMenuItem.Name = "IsClipboardToolStripMenuItem"
        Me.IsClipboardToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.IsClipboardToolStripMenuItem.Text = "&Is Clipboard..."
        Me.IsClipboardToolStripMenuItem.ToolTipText = "Only continues the script if the specified text is identical to that of the clipb" & _
            "oard. "
        '
        'IsNotClipboardToolStripMenuItem
        '
        Me.IsNotClipboardToolStripMenuItem.Image = My.Resources.Resources.icon_11
        Me.IsNotClipboardToolStripMenuItem.Name = "IsNotClipboardToolStripMenuItem"
        Me.IsNotClipboardToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.IsNotClipboardToolStripMenuItem.Text = "&Is Not Clipboard..."
        Me.IsNotClipboardToolStripMenuItem.ToolTipText = "Only continues the script if the specified text does not match to that of the cli" & _
            "pboard. "
        '
        'ClipboardContainsToolStripMenuItem
        '
        Me.ClipboardContainsToolStripMenuItem.Image = My.Resources.Resources.icon_11
        Me.ClipboardContainsToolStripMenuItem.Name = "ClipboardContainsToolStripMenuItem"
        Me.ClipboardContainsToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.ClipboardContainsToolStripMenuItem.Text = "&Clipboard contains"
        Me.ClipboardContainsToolStripMenuItem.ToolTipText = "Only continues the script if the clipboard does contain the text specified."
        '
        'ClipboardDoesntContainToolStripMenuItem
        '
        Me.ClipboardDoesntContainToolStripMenuItem.Image = My.Resources.Resources.icon_11
        Me.ClipboardDoesntContainToolStripMenuItem.Name = "ClipboardDoesntContainToolStripMenuItem"
        Me.ClipboardDoesntContainToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.ClipboardDoesntContainToolStripMenuItem.Text = "&Clipboard doesn't contain"
        Me.ClipboardDoesntContainToolStripMenuItem.ToolTipText = "Only continues the script if the clipboard does not contain the text specified."
        '
        'StopTheScriptToolStripMenuItem
        '
        Me.StopTheScriptToolStripMenuItem.Image = My.Resources.Resources.icon_14
        Me.StopTheScriptToolStripMenuItem.Name = "StopTheScriptToolStripMenuItem"
        Me.StopTheScriptToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.StopTheScriptToolStripMenuItem.Text = "&Stop the Script"
        Me.StopTheScriptToolStripMenuItem.ToolTipText = "Will cease the automation process."
        '
        'VariableToolStripMenuItem
        '
        Me.VariableToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateAndTimeToolStripMenuItem, Me.RandomNumberToolStripMenuItem, Me.UserNameToolStripMenuItem, Me.ClipboardToolStripMenuItem})
        Me.VariableToolStripMenuItem.Name = "VariableToolStripMenuItem"
        Me.VariableToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.VariableToolStripMenuItem.Text = "&Variables"
        '
        'DateAndTimeToolStripMenuItem
        '
        Me.DateAndTimeToolStripMenuItem.Image = My.Resources.Resources.icon_121
        Me.DateAndTimeToolStripMenuItem.Name = "DateAndTimeToolStripMenuItem"
        Me.DateAndTimeToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.DateAndTimeToolStripMenuItem.Text = "&Date and Time"
        Me.DateAndTimeToolStripMenuItem.ToolTipText = "Insert the current date and time, in the format DD/MM/YYYY HH:MM:SS."
        '
        'RandomNumberToolStripMenuItem
        '
        Me.RandomNumberToolStripMenuItem.Image = My.Resources.Resources.icon_121
        Me.RandomNumberToolStripMenuItem.Name = "RandomNumberToolStripMenuItem"
        Me.RandomNumberToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.RandomNumberToolStripMenuItem.Text = "&Unique Number"
        Me.RandomNumberToolStripMenuItem.ToolTipText = "Insert a completely random number."
        '
        'UserNameToolStripMenuItem
        '
        Me.UserNameToolStripMenuItem.Image = My.Resources.Resources.icon_121
        Me.UserNameToolStripMenuItem.Name = "UserNameToolStripMenuItem"
        Me.UserNameToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.UserNameToolStripMenuItem.Text = "&User Name"
        Me.UserNameToolStripMenuItem.ToolTipText = "Insert the user name of this computer."
        '
        'ClipboardToolStripMenuItem
        '
        Me.ClipboardToolStripMenuItem.Image = My.Resources.Resources.icon_12
        Me.ClipboardToolStripMenuItem.Name = "ClipboardToolStripMenuItem"
        Me.ClipboardToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.ClipboardToolStripMenuItem.Text = "&Clipboard"
        Me.ClipboardToolStripMenuItem.ToolTipText = "Insert textual data from the clipboard."
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(142, 6)
        '
        'Redo_tsm
        '
        Me.Redo_tsm.Name = "Redo_tsm"
        Me.Redo_tsm.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.Redo_tsm.Size = New System.Drawing.Size(145, 22)
        Me.Redo_tsm.Text = "&Redo"
        '
        'Undo_tsm
        '
        Me.Undo_tsm.Name = "Undo_tsm"
        Me.Undo_tsm.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.Undo_tsm.Size = New System.Drawing.Size(145, 22)
        Me.Undo_tsm.Text = "&Undo"
        '
        'Paste_tsm
        '
        Me.Paste_tsm.Image = CType(resources.GetObject("Paste_tsm.Image"), System.Drawing.Image)
        Me.Paste_tsm.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Paste_tsm.Name = "Paste_tsm"
        Me.Paste_tsm.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.Paste_tsm.Size = New System.Drawing.Size(145, 22)
        Me.Paste_tsm.Text = "&Paste"
        '
        'Copy_tsm
        '
        Me.Copy_tsm.Image = CType(resources.GetObject("Copy_tsm.Image"), System.Drawing.Image)
        Me.Copy_tsm.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Copy_tsm.Name = "Copy_tsm"
        Me.Copy_tsm.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.Copy_tsm.Size = New System.Drawing.Size(145, 22)
        Me.Copy_tsm.Text = "&Copy"
        '
        'Cut_tsm
        '
        Me.Cut_tsm.Image = CType(resources.GetObject("Cut_tsm.Image"), System.Drawing.Image)
        Me.Cut_tsm.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Cut_tsm.Name = "Cut_tsm"
        Me.Cut_tsm.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.Cut_tsm.Size = New System.Drawing.Size(145, 22)
        Me.Cut_tsm.Text = "Cu&t"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(142, 6)
        '
        'SelectAll_tsm
        '
        Me.SelectAll_tsm.Name = "SelectAll_tsm"
        Me.SelectAll_tsm.Size = New System.Drawing.Size(145, 22)
        Me.SelectAll_tsm.Text = "Select &All"
        '
        'Main_mst
        '
        Me.Main_mst.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Main_mst.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.File_mst, Me.Edit_mst, Me.Tools_mst, Me.Help_mst})
        Me.Main_mst.Location = New System.Drawing.Point(0, 0)
        Me.Main_mst.Name = "Main_mst"
        Me.Main_mst.Size = New System.Drawing.Size(665, 24)
        Me.Main_mst.TabIndex = 1
        Me.Main_mst.Text = "MenuStrip1"
        '
        'File_mst
        '
        Me.File_mst.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.toolStripSeparator, Me.SaveToolStripMenuItem, Me.toolStripSeparator1, Me.ExitToolStripMenuItem})
        Me.File_mst.Name = "File_mst"
        Me.File_mst.Size = New System.Drawing.Size(36, 20)
        Me.File_mst.Text = "&File"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Image = CType(resources.GetObject("NewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.NewToolStripMenuItem.Text = "&New"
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
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(143, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'Edit_mst
        '
        Me.Edit_mst.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem, Me.RedoToolStripMenuItem, Me.toolStripSeparator3, Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.toolStripSeparator4, Me.SelectAllToolStripMenuItem, Me.InsertCoordsToolStripMenuItem, Me.StartStopToolStripMenuItem})
        Me.Edit_mst.Name = "Edit_mst"
        Me.Edit_mst.Size = New System.Drawing.Size(40, 20)
        Me.Edit_mst.Text = "&Edit"
        '
        'UndoToolStripMenuItem
        '
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        Me.UndoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.UndoToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.UndoToolStripMenuItem.Text = "&Undo"
        '
        'RedoToolStripMenuItem
        '
        Me.RedoToolStripMenuItem.Name = "RedoToolStripMenuItem"
        Me.RedoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.RedoToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.RedoToolStripMenuItem.Text = "&Redo"
        '
        'toolStripSeparator3
        '
        Me.toolStripSeparator3.Name = "toolStripSeparator3"
        Me.toolStripSeparator3.Size = New System.Drawing.Size(190, 6)
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Image = CType(resources.GetObject("CutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CutToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.CutToolStripMenuItem.Text = "Cu&t"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Image = CType(resources.GetObject("CopyToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CopyToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.CopyToolStripMenuItem.Text = "&Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Image = CType(resources.GetObject("PasteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PasteToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.PasteToolStripMenuItem.Text = "&Paste"
        '
        'toolStripSeparator4
        '
        Me.toolStripSeparator4.Name = "toolStripSeparator4"
        Me.toolStripSeparator4.Size = New System.Drawing.Size(190, 6)
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.SelectAllToolStripMenuItem.Text = "Select &All"
        '
        'InsertCoordsToolStripMenuItem
        '
        Me.InsertCoordsToolStripMenuItem.Name = "InsertCoordsToolStripMenuItem"
        Me.InsertCoordsToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Q"
        Me.InsertCoordsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.InsertCoordsToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.InsertCoordsToolStripMenuItem.Text = "&Insert Co-ords"
        Me.InsertCoordsToolStripMenuItem.Visible = False
        '
        'StartStopToolStripMenuItem
        '
        Me.StartStopToolStripMenuItem.Name = "StartStopToolStripMenuItem"
        Me.StartStopToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.StartStopToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.StartStopToolStripMenuItem.Text = "Start / Stop"
        Me.StartStopToolStripMenuItem.Visible = False
        '
        'Tools_mst
        '
        Me.Tools_mst.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem})
        Me.Tools_mst.Name = "Tools_mst"
        Me.Tools_mst.Size = New System.Drawing.Size(48, 20)
        Me.Tools_mst.Text = "&Tools"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Image = My.Resources.Resources.applications_16
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.OptionsToolStripMenuItem.Text = "&Options"
        '
        'Help_mst
        '
        Me.Help_mst.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem, Me.toolStripSeparator5, Me.WebHostingOfferToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.Help_mst.Name = "Help_mst"
        Me.Help_mst.Size = New System.Drawing.Size(43, 20)
        Me.Help_mst.Text = "&Help"
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.ContentsToolStripMenuItem.Text = "&Support"
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(174, 6)
        '
        'WebHostingOfferToolStripMenuItem
        '
        Me.WebHostingOfferToolStripMenuItem.Name = "WebHostingOfferToolStripMenuItem"
        Me.WebHostingOfferToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.WebHostingOfferToolStripMenuItem.Text = "&Web Hosting Offer"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.AboutToolStripMenuItem.Text = "&About"
        '
        'Main_tsp
        '
        Me.Main_tsp.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.New_pic, Me.Open_pic, Me.Save_pic, Me.toolStripSeparator6, Me.Cut_pic, Me.Copy_pic, Me.Paste_pic, Me.toolStripSeparator7, Me.Support_pic, Me.ToolStripSeparator8, Me.PlayStop_pic, Me.Coords_lbl})
        Me.Main_tsp.Location = New System.Drawing.Point(0, 24)
        Me.Main_tsp.Name = "Main_tsp"
        Me.Main_tsp.Size = New System.Drawing.Size(665, 25)
        Me.Main_tsp.TabIndex = 2
        Me.Main_tsp.Text = "ToolStrip1"
        '
        'New_pic
        '
        Me.New_pic.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.New_pic.Image = CType(resources.GetObject("New_pic.Image"), System.Drawing.Image)
        Me.New_pic.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.New_pic.Name = "New_pic"
        Me.New_pic.Size = New System.Drawing.Size(23, 22)
        Me.New_pic.Text = "&New"
        '
        'Open_pic
        '
        Me.Open_pic.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Open_pic.Image = CType(resources.GetObject("Open_pic.Image"), System.Drawing.Image)
        Me.Open_pic.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Open_pic.Name = "Open_pic"
        Me.Open_pic.Size = New System.Drawing.Size(23, 22)
        Me.Open_pic.Text = "&Open"
        '
        'Save_pic
        '
        Me.Save_pic.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Save_pic.Image = CType(resources.GetObject("Save_pic.Image"), System.Drawing.Image)
        Me.Save_pic.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Save_pic.Name = "Save_pic"
        Me.Save_pic.Size = New System.Drawing.Size(23, 22)
        Me.Save_pic.Text = "&Save"
        '
        'toolStripSeparator6
        '
        Me.toolStripSeparator6.Name = "toolStripSeparator6"
        Me.toolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'Cut_pic
        '
        Me.Cut_pic.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Cut_pic.Image = CType(resources.GetObject("Cut_pic.Image"), System.Drawing.Image)
        Me.Cut_pic.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Cut_pic.Name = "Cut_pic"
        Me.Cut_pic.Size = New System.Drawing.Size(23, 22)
        Me.Cut_pic.Text = "C&ut"
        '
        'Copy_pic
        '
        Me.Copy_pic.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Copy_pic.Image = CType(resources.GetObject("Copy_pic.Image"), System.Drawing.Image)
        Me.Copy_pic.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Copy_pic.Name = "Copy_pic"
        Me.Copy_pic.Size = New System.Drawing.Size(23, 22)
        Me.Copy_pic.Text = "&Copy"
        '
        'Paste_pic
        '
        Me.Paste_pic.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Paste_pic.Image = CType(resources.GetObject("Paste_pic.Image"), System.Drawing.Image)
        Me.Paste_pic.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Paste_pic.Name = "Paste_pic"
        Me.Paste_pic.Size = New System.Drawing.Size(23, 22)
        Me.Paste_pic.Text = "&Paste"
        '
        'toolStripSeparator7
        '
        Me.toolStripSeparator7.Name = "toolStripSeparator7"
        Me.toolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'Support_pic
        '
        Me.Support_pic.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Support_pic.Image = CType(resources.GetObject("Support_pic.Image"), System.Drawing.Image)
        Me.Support_pic.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Support_pic.Name = "Support_pic"
        Me.Support_pic.Size = New System.Drawing.Size(23, 22)
        Me.Support_pic.Text = "He&lp"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'PlayStop_pic
        '
        Me.PlayStop_pic.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PlayStop_pic.Image = My.Resources.Resources.PlayButton
        Me.PlayStop_pic.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PlayStop_pic.Name = "PlayStop_pic"
        Me.PlayStop_pic.Size = New System.Drawing.Size(23, 22)
        Me.PlayStop_pic.Text = "&Run (F5)"
        '
        'Coords_lbl
        '
        Me.Coords_lbl.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Coords_lbl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Coords_lbl.Name = "Coords_lbl"
        Me.Coords_lbl.Size = New System.Drawing.Size(25, 22)
        Me.Coords_lbl.Text = "0,0"
        Me.Coords_lbl.ToolTipText = "Press Ctrl+Q to insert these co-ords"
        '
        'Compile_tmr
        '
        Me.Compile_tmr.Interval = 1000
        '
        'SaveCode_sfd
        '
        Me.SaveCode_sfd.DefaultExt = "escr"
        Me.SaveCode_sfd.Filter = "Ethaba Source Code|*.escr"
        Me.SaveCode_sfd.Title = "Save Source Code"
        '
        'OpenCode_ofd
        '
        Me.OpenCode_ofd.DefaultExt = "escr"
        Me.OpenCode_ofd.Filter = "Ethaba Source Code|*.escr"
        Me.OpenCode_ofd.Title = "Open Source Code"
        '
        'Coords_tmr
        '
        Me.Coords_tmr.Enabled = True
        Me.Coords_tmr.Interval = 10
        '
        'Debug_txt
        '
        Me.Debug_txt.BackColor = System.Drawing.Color.White
        Me.Debug_txt.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Debug_txt.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Debug_txt.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Debug_txt.ForeColor = System.Drawing.Color.Gray
        Me.Debug_txt.Location = New System.Drawing.Point(0, 300)
        Me.Debug_txt.Multiline = True
        Me.Debug_txt.Name = "Debug_txt"
        Me.Debug_txt.ReadOnly = True
        Me.Debug_txt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Debug_txt.Size = New System.Drawing.Size(665, 108)
        Me.Debug_txt.TabIndex = 3
        Me.Debug_txt.Visible = False
        '
        'WavFile_ofd
        '
        Me.WavFile_ofd.Filter = "Sound Files|*.wav"
        Me.WavFile_ofd.Title = "Find Sound File"
        '
        'File_ofd
        '
        Me.File_ofd.Filter = "All files|*.*"
        Me.File_ofd.Title = "Find File"
        '
        'Ethaba
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(665, 408)
        Me.Controls.Add(Me.Debug_txt)
        Me.Controls.Add(Me.Main_tsp)
        Me.Controls.Add(Me.Code_rtf)
        Me.Controls.Add(Me.Main_mst)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.Main_mst
        Me.Name = "Ethaba"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ethaba 1.4"
        Me.Code_ctx.ResumeLayout(False)
        Me.Main_mst.ResumeLayout(False)
        Me.Main_mst.PerformLayout()
        Me.Main_tsp.ResumeLayout(False)
        Me.Main_tsp.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
