Partial Class Ethaba
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Friend WithEvents EnterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackspaceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintScreenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EscapeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EndToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HomeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArrowKeysToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LeftToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DownToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CapsLockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BreakToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PageDownToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PageUpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FunctionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Functions_cmb As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents DragToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VariableToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DateAndTimeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RandomNumberToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UserNameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StartStopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClipboardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WaitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenWebsiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileFolderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteFolderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreateFolderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClipboardToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IsClipboardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IsNotClipboardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StopTheScriptToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebHostingOfferToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Redo_tsm As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Undo_tsm As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Paste_tsm As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Copy_tsm As System.Windows.Forms.ToolStripMenuItem

#End Region

End Class
