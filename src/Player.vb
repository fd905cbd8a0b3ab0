Imports System.Media
Imports Microsoft.Win32
Imports System.Runtime.InteropServices
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class player
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets the Handles clauses elsewhere in this class bind to these controls.
    ''' Assigning a new object to one of these fields moves those handlers to it and detaches them
    ''' from the old one. This is a designer-generated partial class, so the Windows Forms designer
    ''' may rewrite these declarations.
    ''' </summary>
    Friend WithEvents generalctxtmenu As System.Windows.Forms.ContextMenuStrip
    ''' <summary>
    ''' Each ToolStripMenuItem raises Click when the user chooses it. When its DropDownItems
    ''' collection has entries, pointing at it also opens that list as a submenu, so one item can be
    ''' both a command and a submenu.
    ''' </summary>
    Friend WithEvents BrowserOptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PreviousToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefreshToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HomeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A ToolStripTextBox wraps an ordinary TextBox so it can sit inside a menu. Its Text property
    ''' returns an empty string, not Nothing, when the user has typed nothing, so code reading it
    ''' can test against "" directly.
    ''' </summary>
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents SearchToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddToTheDownloadListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowOptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BorderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SmallToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FullToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A ToolStripMenuItem flips its Checked mark by itself only when its CheckOnClick property is
    ''' True. Otherwise Checked changes only when code assigns it, and the mark can drift from the
    ''' state it is meant to show.
    ''' </summary>
    Friend WithEvents AlwaysOnTopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackToYouTubeDownloaderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A ToolStripSeparator only draws a divider between its neighbours and holds no state. It
    ''' still takes a slot in its menu's Items collection, so it shifts the index of every item
    ''' after it.
    ''' </summary>
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CopyURLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteURLAndGoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MoveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' MouseDown and MouseMove on a Button report coordinates relative to that button, not the
    ''' form. Control.MousePosition gives screen coordinates, so any arithmetic that mixes the two
    ''' must convert one of them with PointToScreen or PointToClient.
    ''' </summary>
    Friend WithEvents movewindow As System.Windows.Forms.Button
    Friend WithEvents resizewindow As System.Windows.Forms.Button
    Friend WithEvents ResizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PresetsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SmallOnTopPlayerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' A Button does not open a ContextMenuStrip on left click by itself. A menu attached through a
    ''' control's ContextMenuStrip property appears only on right click, unless code calls the
    ''' menu's Show method.
    ''' </summary>
    Friend WithEvents menubutton As System.Windows.Forms.Button
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FullScreenPlayerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OpacityToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Any number typed into this hosted TextBox arrives as text. Integer.Parse or Double.Parse
    ''' throw FormatException on input such as "abc" or an empty box, while the TryParse forms
    ''' return False.
    ''' </summary>
    Friend WithEvents ToolStripTextBox2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents LessToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ApplyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveAsCustomPresetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoadCustomPresetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PageInfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchKeeperToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripTextBox3 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents AddToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UrlToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PagenameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoveAndResizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A TableLayoutPanel places each child in a row and column cell. Its RowStyles and
    ''' ColumnStyles decide how space is split, so hiding a child whose row is sized by Absolute or
    ''' Percent still leaves that space empty.
    ''' </summary>
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents addtolist As System.Windows.Forms.Button
    Friend WithEvents more As System.Windows.Forms.Button
    Friend WithEvents search As System.Windows.Forms.Button
    ''' <summary>
    ''' TextBox.Text is never Nothing. An empty box returns "", and setting Text to Nothing reads
    ''' back as "".
    ''' </summary>
    Friend WithEvents texttosearch As System.Windows.Forms.TextBox
    Friend WithEvents address As System.Windows.Forms.TextBox
    Friend WithEvents previous As System.Windows.Forms.Button
    ''' <summary>
    ''' With AutoSize True, a Label grows to fit its text and can push or overlap nearby controls.
    ''' With AutoSize False, longer text is cut off at the label's edge.
    ''' </summary>
    Friend WithEvents status As System.Windows.Forms.Label
    ''' <summary>
    ''' A GroupBox is a container: hiding, disabling or moving it does the same to every control
    ''' inside it.
    ''' </summary>
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The WebBrowser control hosts an ActiveX browser and must only be touched from the form's UI
    ''' thread.
    ''' </summary>
    Friend WithEvents web As System.Windows.Forms.WebBrowser
    Friend WithEvents links As System.Windows.Forms.Button
    Friend WithEvents after As System.Windows.Forms.Button
    Friend WithEvents refreshbutton As System.Windows.Forms.Button
    Friend WithEvents cancel As System.Windows.Forms.Button
    Friend WithEvents home As System.Windows.Forms.Button
    ''' <summary>
    ''' ProgressBar.Value must lie between Minimum and Maximum, 0 and 100 by default. Assigning 150
    ''' or -1 throws ArgumentOutOfRangeException, so any figure from another source needs scaling or
    ''' clamping first.
    ''' </summary>
    Friend WithEvents progressweb As System.Windows.Forms.ProgressBar
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' An ImageList resizes every image it holds to its single ImageSize, 16 by 16 pixels by
    ''' default. Controls refer to its images by index or key, so the order of images matters to any
    ''' ImageIndex set elsewhere.
    ''' </summary>
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    ''' <summary>
    ''' A ContextMenuStrip opens on right click over each control whose ContextMenuStrip property
    ''' points to it. Its Opening event can set e.Cancel to True to suppress the menu, and one strip
    ''' can serve several controls, with SourceControl telling which one opened it.
    ''' </summary>
    Friend WithEvents webcontextmenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents GoogleAndYouTubeAccountToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogInToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogOutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LastVisitedChannelsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddToFavoritesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FavoritesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CopyThisURLToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteAndGoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenInYourDefaultBrowserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AddSomethingInTheSearchKeeperToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripTextBox4 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Several ContextMenuStrip fields are declared here. Each one is a separate menu with its own
    ''' Items, so a command offered in two of them needs one item in each, as the pairs of similarly
    ''' named items show.
    ''' </summary>
    Friend WithEvents addcontext As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RemoveFromTheDownloadListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AddThePreviousURLToTheDownloadListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The WebBrowser control shows the browser's own right-click menu unless its
    ''' IsWebBrowserContextMenuEnabled property is False. A custom strip for page content depends on
    ''' that setting being off.
    ''' </summary>
    Friend WithEvents webbrowsercontextmenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AddToTheDownloadListToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OpenThisURLInTheYouTubePlayerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenThisURLInYourDefaultInternetBrowserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyTheTextToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SearchThisInYouTubeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddTheTextToTheSearchKeeperToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The TextBox control has a built-in cut, copy and paste menu. Assigning a ContextMenuStrip to
    ''' a TextBox replaces that default menu.
    ''' </summary>
    Friend WithEvents addresscontext As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CopyURLToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteAndGoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A NotifyIcon stays in the notification area until it is hidden or disposed, independently of
    ''' whether the form is visible.
    ''' </summary>
    Friend WithEvents info As System.Windows.Forms.NotifyIcon
    ''' <summary>
    ''' NotifyIcon.ContextMenuStrip opens when the user right-clicks the notification icon. It works
    ''' even while the form is hidden, so its items may run when no window is on screen.
    ''' </summary>
    Friend WithEvents infocontext As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CurrentlyPlayingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowTheWindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AddToTheDownloadListToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemoveFromTheDownloadListToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddThePreviousURLToTheDownloadListToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuitFullscreenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Any item here that is meant to act as an on/off option is subject to the CheckOnClick rule
    ''' described above for menu items.
    ''' </summary>
    Friend WithEvents UseTheIntegratedAdblockexperimentalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowTheStatusBarInNonfullscreenModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowANotificationIfTheWindowDoesntHaveTheFocusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A TableLayoutPanel can be nested inside another container or another TableLayoutPanel. Each
    ''' panel keeps its own row and column styles, so resizing one does not re-lay out the other's
    ''' cells.
    ''' </summary>
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' A SplitContainer holds Panel1 and Panel2 on either side of a movable splitter.
    ''' SplitterDistance must leave each panel at least its minimum size, and setting
    ''' Panel1Collapsed or Panel2Collapsed hides one side completely.
    ''' </summary>
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    ''' <summary>
    ''' This item, like the other fields above, is Friend, so any code in the same assembly can
    ''' reach it, for example to change its Text or Enabled state.
    ''' </summary>
    Friend WithEvents ShowTheMainWindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Public, so other forms in the program can read and set it. A String field starts as Nothing
    ''' rather than empty. VB's = operator treats Nothing and "" as equal, but calling a member such
    ''' as Length on Nothing throws.
    ''' </summary>
    Public lastchanneladdress As String
    ''' <summary>
    ''' Declared without an As clause, so its type is Object and every use of it is late-bound. Such
    ''' a declaration only compiles with Option Strict Off. It holds Nothing until assigned, and
    ''' calling a member on it before then throws.
    ''' </summary>
    Dim mouseoffset
    ''' <summary>
    ''' Dim at class level makes this field Private, unlike the Friend controls above. It is also
    ''' untyped, so it is Object and late-bound, and it holds Nothing until first assigned.
    ''' </summary>
    Dim posmenu

End Class
