' Holds the designer half of the main form of a script editor and runner: the menu, toolbar,
' rich-text code box, timers, file dialogs and debug box, along with the settings and keyword
' strings that the rest of the form reads. The keyword fields group the script vocabulary into
' functions, variables wrapped in # marks, a stop marker in angle brackets, and key names. The
' Win32 imports let the form read and set the screen cursor and send mouse button presses. Field
' initializers run first, then the constructor builds the controls, and Dispose releases the
' component container when the form closes.
Imports System.Threading
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Ethaba
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets any class in the same assembly reach these controls, and lets form
    ''' methods bind to their events with Handles clauses.
    ''' </summary>
    Friend WithEvents Code_rtf As System.Windows.Forms.RichTextBox
    Friend WithEvents Main_mst As System.Windows.Forms.MenuStrip
    Friend WithEvents File_mst As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Edit_mst As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tools_mst As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Help_mst As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Main_tsp As System.Windows.Forms.ToolStrip
    Friend WithEvents New_pic As System.Windows.Forms.ToolStripButton
    Friend WithEvents Open_pic As System.Windows.Forms.ToolStripButton
    Friend WithEvents Save_pic As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Cut_pic As System.Windows.Forms.ToolStripButton
    Friend WithEvents Copy_pic As System.Windows.Forms.ToolStripButton
    Friend WithEvents Paste_pic As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Support_pic As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Because this Timer is declared WithEvents, a method with Handles Compile_tmr.Tick gets its
    ''' ticks; nothing fires until the timer is enabled.
    ''' </summary>
    Friend WithEvents Compile_tmr As System.Windows.Forms.Timer
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PlayStop_pic As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveCode_sfd As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenCode_ofd As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Coords_lbl As System.Windows.Forms.ToolStripLabel
    ''' <summary>
    ''' A second, independent Timer; its Tick handlers are bound the same way as those of
    ''' Compile_tmr.
    ''' </summary>
    Friend WithEvents Coords_tmr As System.Windows.Forms.Timer
    Friend WithEvents Code_ctx As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents FunctionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MouseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RightClickToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LeftClickToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoveMouseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KeyboardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsertCoordsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Debug_txt As System.Windows.Forms.TextBox
    Friend WithEvents KeysToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Cut_tsm As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SelectAll_tsm As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClipboardContainsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClipboardDoesntContainToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlayWAVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WavFile_ofd As System.Windows.Forms.OpenFileDialog
    Friend WithEvents File_ofd As System.Windows.Forms.OpenFileDialog

    ' Setup some variables
    Private Const MyVersion As Integer = 1003

    ' Colours and fonts
    Public HighlightColour As Color = Color.Blue
    ''' <summary>
    ''' The colour fields are instance fields, so every new form starts from these defaults, and any
    ''' code that holds the form can reassign them.
    ''' </summary>
    Public CommentColour As Color = Color.DarkOrange
    Public VarColour As Color = Color.Maroon
    Public KeyColour As Color = Color.Olive
    Public SubColour As Color = Color.DarkMagenta
    Public ReadingRate As Integer = 1000
    Public FileExt As String = ".escr"
    ''' <summary>
    ''' Built once when the form is created, from the assembly's major and minor version. For
    ''' version 1.4 the value is \\Ethaba Version = '1.4'. It starts with the same two backslashes
    ''' as CommentsMarker.
    ''' </summary>
    Public CodeHeader As String = "\\Ethaba Version = '" & My.Application.Info.Version.Major.ToString & "." & My.Application.Info.Version.Minor.ToString & "'"
    Public AppName As String = "Ethaba 1.4"
    ''' <summary>
    ''' FileExt keeps its leading dot.
    ''' </summary>
    Public HighlightAlways As Boolean = True

    ''' <summary>
    ''' Stays Nothing until some code assigns a path.
    ''' </summary>
    Public ThisFile As String

    ' Functions available
    Public FunWait As String = "DoWait"
    ''' <summary>
    ''' The function keywords are plain public fields, not constants, so their text can be changed
    ''' at run time. IsClip and NotClip, and IsCon and NotCon, form positive and negative pairs.
    ''' </summary>
    Public FunRClick As String = "RClick"
    Public FunLClick As String = "LClick"
    Public FunType As String = "DoType"
    Public FunURL As String = "GetURL"
    Public FunOpen As String = "DoOpen"
    Public FunDelDir As String = "DelDir"
    Public FunDelObj As String = "DelObj"
    Public FunCreDir As String = "CreDir"
    Public FunMovCur As String = "MovCur"
    Public FunKeys As String = "DoKeys"
    Public FunDrag As String = "DoDrag"
    Public FunClip As String = "IsClip"
    Public FunNotClip As String = "NotClip"
    Public FunClipCon As String = "IsCon"
    Public FunNotClipCon As String = "NotCon"
    Public FunDoCopy As String = "DoCopy"
    Public FunDoPaste As String = "DoPaste"
    Public FunPlaySound As String = "PlayWAV"
    Public CharacterIncount As Integer = 7
    Public CommentsMarker As String = "\\"
    ''' <summary>
    ''' Each variable token is wrapped in # on both sides.
    ''' </summary>
    Public VarTime As String = "#DatTime#"
    Public VarNum As String = "#RanNumb#"
    Public VarClip As String = "#Clipboard#"
    Public VarUser As String = "#UserName#"
    Public SubStop As String = "<STOP>"
    ''' <summary>
    ''' Named keys carry a leading k, but the function keys F1 to F12 use their bare names.
    ''' </summary>
    Public KeyEnter As String = "kEnter"
    Public KeyDelete As String = "kDel"
    Public KeyPrint As String = "kPrint"
    Public KeyEscape As String = "kEsc"
    Public KeyEnd As String = "kEnd"
    Public KeyBackspace As String = "kBksc"
    Public KeyHome As String = "kHome"
    Public KeyArLeft As String = "kLeft"
    Public KeyArRight As String = "kRight"
    Public KeyArUp As String = "kUp"
    Public KeyArDown As String = "kDown"
    Public KeyCaps As String = "kCaps"
    Public KeyBreak As String = "kBreak"
    Public KeyPageDn As String = "kPgDn"
    Public KeyPageUp As String = "kPgUp"
    Public KeyF1 As String = "F1"
    Public KeyF2 As String = "F2"
    Public KeyF3 As String = "F3"
    Public KeyF4 As String = "F4"
    Public KeyF5 As String = "F5"
    Public KeyF6 As String = "F6"
    Public KeyF7 As String = "F7"
    Public KeyF8 As String = "F8"
    Public KeyF9 As String = "F9"
    Public KeyF10 As String = "F10"
    Public KeyF11 As String = "F11"
    Public KeyF12 As String = "F12"
    ''' <summary>
    ''' Both fonts use the same face and size and differ only in weight, so bold text keeps the same
    ''' monospaced width. Each form instance creates its own Font objects.
    ''' </summary>
    Public NormFont As Font = New Font("Courier New", 8, FontStyle.Regular)
    Public SubFont As Font = New Font("Courier New", 8, FontStyle.Bold)
    Public DebugHistory As String
    Public Running As Boolean
    Public CodeWhenSaved As String
    ''' <summary>
    ''' LineCount and CurrentLine both start at zero for each new form.
    ''' </summary>
    Public LineCount As Integer = 0
    Public CurrentLine As Integer = 0
    Public TheText As String
    Public IsAdv As Boolean = True

    ''' <summary>
    ''' Each flag is a single distinct bit, and each button has its own down and up pair: left uses
    ''' 2 and 4, right uses 8 and 16, middle uses 32 and 64. Flags for different buttons can
    ''' therefore be combined without overlap.
    ''' </summary>
    Public Const MOUSEEVENTF_LEFTDOWN As Integer = 2
    Public Const MOUSEEVENTF_LEFTUP As Integer = 4
    Public Const MOUSEEVENTF_MIDDLEDOWN As Integer = 32
    Public Const MOUSEEVENTF_MIDDLEUP As Integer = 64
    Public Const MOUSEEVENTF_RIGHTDOWN As Integer = 8
    Public Const MOUSEEVENTF_RIGHTUP As Integer = 16

    ''' <summary>
    ''' Auto picks the Unicode or ANSI entry point at run time. The X and Y values are screen
    ''' coordinates in pixels.
    ''' </summary>
    Public Declare Auto Function SetCursorPos Lib "User32.dll" (ByVal X As Integer, ByVal Y As Integer) As Long
    ''' <summary>
    ''' The Point is passed by reference because the native function writes the cursor's screen
    ''' position into it. System.Drawing.Point has two Int32 fields, X then Y, which matches the
    ''' layout of the native POINT.
    ''' </summary>
    Public Declare Auto Function GetCursorPos Lib "User32.dll" (ByRef lpPoint As Point) As Long
    ''' <summary>
    ''' The first four parameters are 32-bit Integers and the last is pointer-sized, as the native
    ''' function takes them. The first argument takes the MOUSEEVENTF values above, and the Or of a
    ''' down and an up flag makes a single call that presses and releases.
    ''' </summary>
    Public Declare Sub mouse_event Lib "user32" (ByVal dwFlags As Integer, ByVal dx As Integer, ByVal dy As Integer, ByVal cButtons As Integer, ByVal dwExtraInfo As IntPtr)

    ''' <summary>
    ''' In Visual Basic, field initializers such as the fonts, colours and CodeHeader run after the
    ''' base Form constructor and before InitializeComponent, so those values already exist while
    ''' the controls are built.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base Form is disposed even if disposing the component
        ' container throws.
        Try
            ' disposing is True only on an explicit Dispose call, when managed objects may still
            ' be touched. The container is Nothing when the designer added no components, so the
            ' check prevents a null reference.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call disposes the child controls and the window handle. It runs on both the
            ' explicit path and the finalizer path.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
