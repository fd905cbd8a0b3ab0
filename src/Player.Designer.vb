Partial Class player
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(player))
        Me.generalctxtmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.BrowserOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PreviousToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CopyURLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteURLAndGoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.PageInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UrlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PagenameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.HomeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.SearchToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddToTheDownloadListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PresetsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SmallOnTopPlayerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CompleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FullScreenPlayerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveAsCustomPresetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadCustomPresetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BorderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SmallToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FullToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpacityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.MoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LessToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.ApplyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlwaysOnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoveAndResizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchKeeperToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox()
        Me.AddToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuitFullscreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.BackToYouTubeDownloaderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.movewindow = New System.Windows.Forms.Button()
        Me.resizewindow = New System.Windows.Forms.Button()
        Me.menubutton = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.addtolist = New System.Windows.Forms.Button()
        Me.more = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.search = New System.Windows.Forms.Button()
        Me.texttosearch = New System.Windows.Forms.TextBox()
        Me.address = New System.Windows.Forms.TextBox()
        Me.addresscontext = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopyURLToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteAndGoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.previous = New System.Windows.Forms.Button()
        Me.links = New System.Windows.Forms.Button()
        Me.after = New System.Windows.Forms.Button()
        Me.refreshbutton = New System.Windows.Forms.Button()
        Me.cancel = New System.Windows.Forms.Button()
        Me.home = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.status = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.web = New System.Windows.Forms.WebBrowser()
        Me.webbrowsercontextmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddToTheDownloadListToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpenThisURLInTheYouTubePlayerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenThisURLInYourDefaultInternetBrowserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyTheTextToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.SearchThisInYouTubeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddTheTextToTheSearchKeeperToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.progressweb = New System.Windows.Forms.ProgressBar()
        Me.webcontextmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.GoogleAndYouTubeAccountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LogInToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LogOutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.LastVisitedChannelsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddToFavoritesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FavoritesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.CopyThisURLToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteAndGoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenInYourDefaultBrowserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.AddSomethingInTheSearchKeeperToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox4 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UseTheIntegratedAdblockexperimentalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowTheStatusBarInNonfullscreenModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowANotificationIfTheWindowDoesntHaveTheFocusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowTheMainWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.addcontext = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RemoveFromTheDownloadListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.AddThePreviousURLToTheDownloadListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.info = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.infocontext = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CurrentlyPlayingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowTheWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.AddToTheDownloadListToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveFromTheDownloadListToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddThePreviousURLToTheDownloadListToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.generalctxtmenu.SuspendLayout
        Me.TableLayoutPanel1.SuspendLayout
        Me.addresscontext.SuspendLayout
        Me.GroupBox2.SuspendLayout
        Me.webbrowsercontextmenu.SuspendLayout
        Me.webcontextmenu.SuspendLayout
        Me.addcontext.SuspendLayout
        Me.infocontext.SuspendLayout
        Me.TableLayoutPanel2.SuspendLayout
        CType(Me.SplitContainer1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SplitContainer1.Panel1.SuspendLayout
        Me.SplitContainer1.Panel2.SuspendLayout
        Me.SplitContainer1.SuspendLayout
        Me.SuspendLayout
        '
        'generalctxtmenu
        '
        Me.generalctxtmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BrowserOptionsToolStripMenuItem, Me.WindowOptionsToolStripMenuItem, Me.SearchKeeperToolStripMenuItem, Me.QuitFullscreenToolStripMenuItem, Me.ToolStripSeparator5, Me.BackToYouTubeDownloaderToolStripMenuItem})
        Me.generalctxtmenu.Name = "generalctxtmenu"
        Me.generalctxtmenu.Size = New System.Drawing.Size(164, 120)
        '
        'BrowserOptionsToolStripMenuItem
        '
        Me.BrowserOptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PreviousToolStripMenuItem, Me.NextToolStripMenuItem, Me.RefreshToolStripMenuItem, Me.StopToolStripMenuItem, Me.ToolStripSeparator1, Me.CopyURLToolStripMenuItem, Me.PasteURLAndGoToolStripMenuItem, Me.ToolStripSeparator6, Me.PageInfoToolStripMenuItem, Me.ToolStripSeparator2, Me.HomeToolStripMenuItem, Me.SearchToolStripMenuItem, Me.AddToTheDownloadListToolStripMenuItem})
        Me.BrowserOptionsToolStripMenuItem.Name = "BrowserOptionsToolStripMenuItem"
        Me.BrowserOptionsToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.BrowserOptionsToolStripMenuItem.Text = "Browser Options"
        '
        'PreviousToolStripMenuItem
        '
        Me.PreviousToolStripMenuItem.Name = "PreviousToolStripMenuItem"
        Me.PreviousToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.OemClear),System.Windows.Forms.Keys)
        Me.PreviousToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.PreviousToolStripMenuItem.Text = "Previous"
        '
        'NextToolStripMenuItem
        '
        Me.NextToolStripMenuItem.Name = "NextToolStripMenuItem"
        Me.NextToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.NextToolStripMenuItem.Text = "Next"
        '
        'RefreshToolStripMenuItem
        '
        Me.RefreshToolStripMenuItem.Name = "RefreshToolStripMenuItem"
        Me.RefreshToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.RefreshToolStripMenuItem.Text = "Refresh"
        '
        'StopToolStripMenuItem
        '
        Me.StopToolStripMenuItem.Name = "StopToolStripMenuItem"
        Me.StopToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.StopToolStripMenuItem.Text = "Stop"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(233, 6)
        '
        'CopyURLToolStripMenuItem
        '
        Me.CopyURLToolStripMenuItem.Name = "CopyURLToolStripMenuItem"
        Me.CopyURLToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.CopyURLToolStripMenuItem.Text = "Copy URL"
        '
        'PasteURLAndGoToolStripMenuItem
        '
        Me.PasteURLAndGoToolStripMenuItem.Name = "PasteURLAndGoToolStripMenuItem"
        Me.PasteURLAndGoToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.V),System.Windows.Forms.Keys)
        Me.PasteURLAndGoToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.PasteURLAndGoToolStripMenuItem.Text = "Paste URL and Go"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(233, 6)
        '
        'PageInfoToolStripMenuItem
        '
        Me.PageInfoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusToolStripMenuItem, Me.UrlToolStripMenuItem, Me.PagenameToolStripMenuItem})
        Me.PageInfoToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.PageInfoToolStripMenuItem.Name = "PageInfoToolStripMenuItem"
        Me.PageInfoToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.PageInfoToolStripMenuItem.Text = "Page Info"
        '
        'StatusToolStripMenuItem
        '
        Me.StatusToolStripMenuItem.Name = "StatusToolStripMenuItem"
        Me.StatusToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.StatusToolStripMenuItem.Text = "Status"
        '
        'UrlToolStripMenuItem
        '
        Me.UrlToolStripMenuItem.Name = "UrlToolStripMenuItem"
        Me.UrlToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.UrlToolStripMenuItem.Text = "url"
        '
        'PagenameToolStripMenuItem
        '
        Me.PagenameToolStripMenuItem.Name = "PagenameToolStripMenuItem"
        Me.PagenameToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.PagenameToolStripMenuItem.Text = "pagename"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(233, 6)
        '
        'HomeToolStripMenuItem
        '
        Me.HomeToolStripMenuItem.Name = "HomeToolStripMenuItem"
        Me.HomeToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.HomeToolStripMenuItem.Text = "Home"
        '
        'SearchToolStripMenuItem
        '
        Me.SearchToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox1, Me.SearchToolStripMenuItem1})
        Me.SearchToolStripMenuItem.Name = "SearchToolStripMenuItem"
        Me.SearchToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.SearchToolStripMenuItem.Text = "Search"
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(100, 23)
        '
        'SearchToolStripMenuItem1
        '
        Me.SearchToolStripMenuItem1.Name = "SearchToolStripMenuItem1"
        Me.SearchToolStripMenuItem1.Size = New System.Drawing.Size(160, 22)
        Me.SearchToolStripMenuItem1.Text = "Search"
        '
        'AddToTheDownloadListToolStripMenuItem
        '
        Me.AddToTheDownloadListToolStripMenuItem.Name = "AddToTheDownloadListToolStripMenuItem"
        Me.AddToTheDownloadListToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.AddToTheDownloadListToolStripMenuItem.Text = "Add to the Download List"
        '
        'WindowOptionsToolStripMenuItem
        '
        Me.WindowOptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PresetsToolStripMenuItem, Me.ToolStripSeparator3, Me.BorderToolStripMenuItem, Me.OpacityToolStripMenuItem, Me.AlwaysOnTopToolStripMenuItem, Me.MoveToolStripMenuItem, Me.ResizeToolStripMenuItem, Me.MoveAndResizeToolStripMenuItem})
        Me.WindowOptionsToolStripMenuItem.Name = "WindowOptionsToolStripMenuItem"
        Me.WindowOptionsToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.WindowOptionsToolStripMenuItem.Text = "Window Options"
        '
        'PresetsToolStripMenuItem
        '
        Me.PresetsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SmallOnTopPlayerToolStripMenuItem, Me.CompleteToolStripMenuItem, Me.FullScreenPlayerToolStripMenuItem, Me.ToolStripSeparator9, Me.SaveAsCustomPresetToolStripMenuItem, Me.LoadCustomPresetToolStripMenuItem})
        Me.PresetsToolStripMenuItem.Name = "PresetsToolStripMenuItem"
        Me.PresetsToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.PresetsToolStripMenuItem.Text = "Presets"
        '
        'SmallOnTopPlayerToolStripMenuItem
        '
        Me.SmallOnTopPlayerToolStripMenuItem.Name = "SmallOnTopPlayerToolStripMenuItem"
        Me.SmallOnTopPlayerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1),System.Windows.Forms.Keys)
        Me.SmallOnTopPlayerToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.SmallOnTopPlayerToolStripMenuItem.Text = "Small OnTop Player"
        '
        'CompleteToolStripMenuItem
        '
        Me.CompleteToolStripMenuItem.Name = "CompleteToolStripMenuItem"
        Me.CompleteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F2),System.Windows.Forms.Keys)
        Me.CompleteToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.CompleteToolStripMenuItem.Text = "Complete"
        '
        'FullScreenPlayerToolStripMenuItem
        '
        Me.FullScreenPlayerToolStripMenuItem.Name = "FullScreenPlayerToolStripMenuItem"
        Me.FullScreenPlayerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F3),System.Windows.Forms.Keys)
        Me.FullScreenPlayerToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.FullScreenPlayerToolStripMenuItem.Text = "Full Screen Player"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(250, 6)
        '
        'SaveAsCustomPresetToolStripMenuItem
        '
        Me.SaveAsCustomPresetToolStripMenuItem.Name = "SaveAsCustomPresetToolStripMenuItem"
        Me.SaveAsCustomPresetToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
                    Or System.Windows.Forms.Keys.S),System.Windows.Forms.Keys)
        Me.SaveAsCustomPresetToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.SaveAsCustomPresetToolStripMenuItem.Text = "Save as custom preset"
        '
        'LoadCustomPresetToolStripMenuItem
        '
        Me.LoadCustomPresetToolStripMenuItem.Name = "LoadCustomPresetToolStripMenuItem"
        Me.LoadCustomPresetToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.LoadCustomPresetToolStripMenuItem.Text = "Load custom preset"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(159, 6)
        '
        'BorderToolStripMenuItem
        '
        Me.BorderToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NoToolStripMenuItem, Me.SmallToolStripMenuItem, Me.FullToolStripMenuItem})
        Me.BorderToolStripMenuItem.Name = "BorderToolStripMenuItem"
        Me.BorderToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.BorderToolStripMenuItem.Text = "Border"
        '
        'NoToolStripMenuItem
        '
        Me.NoToolStripMenuItem.Name = "NoToolStripMenuItem"
        Me.NoToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.NoToolStripMenuItem.Text = "No"
        '
        'SmallToolStripMenuItem
        '
        Me.SmallToolStripMenuItem.Name = "SmallToolStripMenuItem"
        Me.SmallToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.SmallToolStripMenuItem.Text = "Small"
        '
        'FullToolStripMenuItem
        '
        Me.FullToolStripMenuItem.Name = "FullToolStripMenuItem"
        Me.FullToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.FullToolStripMenuItem.Text = "Full"
        '
        'OpacityToolStripMenuItem
        '
        Me.OpacityToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripSeparator7, Me.MoreToolStripMenuItem, Me.LessToolStripMenuItem, Me.ToolStripSeparator8, Me.ToolStripTextBox2, Me.ApplyToolStripMenuItem})
        Me.OpacityToolStripMenuItem.Name = "OpacityToolStripMenuItem"
        Me.OpacityToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.OpacityToolStripMenuItem.Text = "Opacity"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem2.Text = "100%"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem3.Text = "50%"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(157, 6)
        '
        'MoreToolStripMenuItem
        '
        Me.MoreToolStripMenuItem.Name = "MoreToolStripMenuItem"
        Me.MoreToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.MoreToolStripMenuItem.Text = "More"
        Me.MoreToolStripMenuItem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LessToolStripMenuItem
        '
        Me.LessToolStripMenuItem.Name = "LessToolStripMenuItem"
        Me.LessToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.LessToolStripMenuItem.Text = "Less"
        Me.LessToolStripMenuItem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(157, 6)
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(100, 23)
        Me.ToolStripTextBox2.Text = "100"
        '
        'ApplyToolStripMenuItem
        '
        Me.ApplyToolStripMenuItem.Name = "ApplyToolStripMenuItem"
        Me.ApplyToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.ApplyToolStripMenuItem.Text = "Apply"
        '
        'AlwaysOnTopToolStripMenuItem
        '
        Me.AlwaysOnTopToolStripMenuItem.Name = "AlwaysOnTopToolStripMenuItem"
        Me.AlwaysOnTopToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.AlwaysOnTopToolStripMenuItem.Text = "Always on Top"
        '
        'MoveToolStripMenuItem
        '
        Me.MoveToolStripMenuItem.Name = "MoveToolStripMenuItem"
        Me.MoveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M),System.Windows.Forms.Keys)
        Me.MoveToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.MoveToolStripMenuItem.Text = "Move"
        '
        'ResizeToolStripMenuItem
        '
        Me.ResizeToolStripMenuItem.Name = "ResizeToolStripMenuItem"
        Me.ResizeToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R),System.Windows.Forms.Keys)
        Me.ResizeToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.ResizeToolStripMenuItem.Text = "Resize"
        '
        'MoveAndResizeToolStripMenuItem
        '
        Me.MoveAndResizeToolStripMenuItem.Name = "MoveAndResizeToolStripMenuItem"
        Me.MoveAndResizeToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.MoveAndResizeToolStripMenuItem.Text = "Move and Resize"
        '
        'SearchKeeperToolStripMenuItem
        '
        Me.SearchKeeperToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox3, Me.AddToolStripMenuItem})
        Me.SearchKeeperToolStripMenuItem.Name = "SearchKeeperToolStripMenuItem"
        Me.SearchKeeperToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.SearchKeeperToolStripMenuItem.Text = "Search Keeper"
        '
        'ToolStripTextBox3
        '
        Me.ToolStripTextBox3.Name = "ToolStripTextBox3"
        Me.ToolStripTextBox3.Size = New System.Drawing.Size(400, 23)
        '
        'AddToolStripMenuItem
        '
        Me.AddToolStripMenuItem.Name = "AddToolStripMenuItem"
        Me.AddToolStripMenuItem.Size = New System.Drawing.Size(460, 22)
        Me.AddToolStripMenuItem.Text = "Add"
        '
        'QuitFullscreenToolStripMenuItem
        '
        Me.QuitFullscreenToolStripMenuItem.Name = "QuitFullscreenToolStripMenuItem"
        Me.QuitFullscreenToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.QuitFullscreenToolStripMenuItem.Text = "Quit Fullscreen"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(160, 6)
        '
        'BackToYouTubeDownloaderToolStripMenuItem
        '
        Me.BackToYouTubeDownloaderToolStripMenuItem.Name = "BackToYouTubeDownloaderToolStripMenuItem"
        Me.BackToYouTubeDownloaderToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.BackToYouTubeDownloaderToolStripMenuItem.Text = "Close"
        '
        'movewindow
        '
        Me.movewindow.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.movewindow.Location = New System.Drawing.Point(6, 13)
        Me.movewindow.Name = "movewindow"
        Me.movewindow.Size = New System.Drawing.Size(75, 23)
        Me.movewindow.TabIndex = 1
        Me.movewindow.Text = "Move"
        Me.movewindow.UseVisualStyleBackColor = true
        Me.movewindow.Visible = false
        '
        'resizewindow
        '
        Me.resizewindow.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.resizewindow.Cursor = System.Windows.Forms.Cursors.SizeNWSE
        Me.resizewindow.Location = New System.Drawing.Point(1046, 532)
        Me.resizewindow.Name = "resizewindow"
        Me.resizewindow.Size = New System.Drawing.Size(75, 23)
        Me.resizewindow.TabIndex = 2
        Me.resizewindow.Text = "Resize"
        Me.resizewindow.UseVisualStyleBackColor = true
        Me.resizewindow.Visible = false
        '
        'menubutton
        '
        Me.menubutton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.menubutton.BackColor = System.Drawing.Color.Transparent
        Me.menubutton.ContextMenuStrip = Me.generalctxtmenu
        Me.menubutton.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.menubutton.Location = New System.Drawing.Point(1084, 19)
        Me.menubutton.Name = "menubutton"
        Me.menubutton.Size = New System.Drawing.Size(37, 20)
        Me.menubutton.TabIndex = 2
        Me.menubutton.Text = "Menu"
        Me.menubutton.UseVisualStyleBackColor = false
        Me.menubutton.Visible = false
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 12
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 70!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 34!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 47!))
        Me.TableLayoutPanel1.Controls.Add(Me.addtolist, 9, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.more, 10, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.search, 8, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.texttosearch, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.address, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.previous, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.links, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.after, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.refreshbutton, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.cancel, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.home, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button1, 11, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1147, 28)
        Me.TableLayoutPanel1.TabIndex = 8
        '
        'addtolist
        '
        Me.addtolist.Dock = System.Windows.Forms.DockStyle.Fill
        Me.addtolist.Location = New System.Drawing.Point(949, 3)
        Me.addtolist.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.addtolist.Name = "addtolist"
        Me.addtolist.Size = New System.Drawing.Size(117, 23)
        Me.addtolist.TabIndex = 15
        Me.addtolist.Text = "Add to List"
        Me.addtolist.UseVisualStyleBackColor = true
        '
        'more
        '
        Me.more.Dock = System.Windows.Forms.DockStyle.Fill
        Me.more.ImageKey = "more.png"
        Me.more.ImageList = Me.ImageList1
        Me.more.Location = New System.Drawing.Point(1066, 3)
        Me.more.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.more.Name = "more"
        Me.more.Size = New System.Drawing.Size(31, 23)
        Me.more.TabIndex = 7
        Me.more.UseVisualStyleBackColor = true
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"),System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "prev.png")
        Me.ImageList1.Images.SetKeyName(1, "next.png")
        Me.ImageList1.Images.SetKeyName(2, "refresh.png")
        Me.ImageList1.Images.SetKeyName(3, "stop.png")
        Me.ImageList1.Images.SetKeyName(4, "home.png")
        Me.ImageList1.Images.SetKeyName(5, "search.png")
        Me.ImageList1.Images.SetKeyName(6, "more.png")
        Me.ImageList1.Images.SetKeyName(7, "fullscreen.png")
        '
        'search
        '
        Me.search.Dock = System.Windows.Forms.DockStyle.Fill
        Me.search.Enabled = false
        Me.search.ImageKey = "search.png"
        Me.search.ImageList = Me.ImageList1
        Me.search.Location = New System.Drawing.Point(908, 3)
        Me.search.Name = "search"
        Me.search.Size = New System.Drawing.Size(35, 23)
        Me.search.TabIndex = 14
        Me.search.UseVisualStyleBackColor = true
        '
        'texttosearch
        '
        Me.texttosearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.texttosearch.Location = New System.Drawing.Point(713, 3)
        Me.texttosearch.Name = "texttosearch"
        Me.texttosearch.Size = New System.Drawing.Size(189, 20)
        Me.texttosearch.TabIndex = 13
        '
        'address
        '
        Me.address.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.address.ContextMenuStrip = Me.addresscontext
        Me.address.Dock = System.Windows.Forms.DockStyle.Fill
        Me.address.ForeColor = System.Drawing.SystemColors.WindowText
        Me.address.Location = New System.Drawing.Point(258, 3)
        Me.address.Name = "address"
        Me.address.ReadOnly = true
        Me.address.Size = New System.Drawing.Size(449, 20)
        Me.address.TabIndex = 12
        Me.address.Tag = ""
        '
        'addresscontext
        '
        Me.addresscontext.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyURLToolStripMenuItem2, Me.PasteAndGoToolStripMenuItem1})
        Me.addresscontext.Name = "addresscontext"
        Me.addresscontext.Size = New System.Drawing.Size(144, 48)
        '
        'CopyURLToolStripMenuItem2
        '
        Me.CopyURLToolStripMenuItem2.Name = "CopyURLToolStripMenuItem2"
        Me.CopyURLToolStripMenuItem2.Size = New System.Drawing.Size(143, 22)
        Me.CopyURLToolStripMenuItem2.Text = "Copy URL"
        '
        'PasteAndGoToolStripMenuItem1
        '
        Me.PasteAndGoToolStripMenuItem1.Name = "PasteAndGoToolStripMenuItem1"
        Me.PasteAndGoToolStripMenuItem1.Size = New System.Drawing.Size(143, 22)
        Me.PasteAndGoToolStripMenuItem1.Text = "Paste and Go"
        '
        'previous
        '
        Me.previous.Dock = System.Windows.Forms.DockStyle.Fill
        Me.previous.ImageIndex = 0
        Me.previous.ImageList = Me.ImageList1
        Me.previous.Location = New System.Drawing.Point(3, 3)
        Me.previous.Name = "previous"
        Me.previous.Size = New System.Drawing.Size(35, 23)
        Me.previous.TabIndex = 0
        Me.previous.UseVisualStyleBackColor = true
        '
        'links
        '
        Me.links.Dock = System.Windows.Forms.DockStyle.Fill
        Me.links.Location = New System.Drawing.Point(208, 3)
        Me.links.Name = "links"
        Me.links.Size = New System.Drawing.Size(44, 23)
        Me.links.TabIndex = 9
        Me.links.Text = "Menu"
        Me.links.UseVisualStyleBackColor = true
        '
        'after
        '
        Me.after.Dock = System.Windows.Forms.DockStyle.Fill
        Me.after.ImageKey = "next.png"
        Me.after.ImageList = Me.ImageList1
        Me.after.Location = New System.Drawing.Point(44, 3)
        Me.after.Name = "after"
        Me.after.Size = New System.Drawing.Size(35, 23)
        Me.after.TabIndex = 1
        Me.after.UseVisualStyleBackColor = true
        '
        'refreshbutton
        '
        Me.refreshbutton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.refreshbutton.ImageKey = "refresh.png"
        Me.refreshbutton.ImageList = Me.ImageList1
        Me.refreshbutton.Location = New System.Drawing.Point(85, 3)
        Me.refreshbutton.Name = "refreshbutton"
        Me.refreshbutton.Size = New System.Drawing.Size(35, 23)
        Me.refreshbutton.TabIndex = 2
        Me.refreshbutton.UseVisualStyleBackColor = true
        '
        'cancel
        '
        Me.cancel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cancel.ImageKey = "stop.png"
        Me.cancel.ImageList = Me.ImageList1
        Me.cancel.Location = New System.Drawing.Point(126, 3)
        Me.cancel.Name = "cancel"
        Me.cancel.Size = New System.Drawing.Size(35, 23)
        Me.cancel.TabIndex = 3
        Me.cancel.UseVisualStyleBackColor = true
        '
        'home
        '
        Me.home.Dock = System.Windows.Forms.DockStyle.Fill
        Me.home.ImageKey = "home.png"
        Me.home.ImageList = Me.ImageList1
        Me.home.Location = New System.Drawing.Point(167, 3)
        Me.home.Name = "home"
        Me.home.Size = New System.Drawing.Size(35, 23)
        Me.home.TabIndex = 8
        Me.home.UseVisualStyleBackColor = true
        '
        'Button1
        '
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.ImageIndex = 7
        Me.Button1.ImageList = Me.ImageList1
        Me.Button1.Location = New System.Drawing.Point(1103, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(41, 23)
        Me.Button1.TabIndex = 16
        Me.Button1.UseVisualStyleBackColor = true
        '
        'status
        '
        Me.status.Dock = System.Windows.Forms.DockStyle.Fill
        Me.status.Location = New System.Drawing.Point(3, 561)
        Me.status.Name = "status"
        Me.status.Size = New System.Drawing.Size(796, 28)
        Me.status.TabIndex = 7
        Me.status.Text = "Label2"
        Me.status.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.GroupBox2, 2)
        Me.GroupBox2.Controls.Add(Me.menubutton)
        Me.GroupBox2.Controls.Add(Me.movewindow)
        Me.GroupBox2.Controls.Add(Me.resizewindow)
        Me.GroupBox2.Controls.Add(Me.web)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1147, 561)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = false
        '
        'web
        '
        Me.web.ContextMenuStrip = Me.webbrowsercontextmenu
        Me.web.Dock = System.Windows.Forms.DockStyle.Fill
        Me.web.IsWebBrowserContextMenuEnabled = false
        Me.web.Location = New System.Drawing.Point(3, 16)
        Me.web.Margin = New System.Windows.Forms.Padding(0)
        Me.web.MinimumSize = New System.Drawing.Size(20, 20)
        Me.web.Name = "web"
        Me.web.ScriptErrorsSuppressed = true
        Me.web.Size = New System.Drawing.Size(1141, 542)
        Me.web.TabIndex = 6
        Me.web.Url = New System.Uri("about:blank", System.UriKind.Absolute)
        '
        'webbrowsercontextmenu
        '
        Me.webbrowsercontextmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddToTheDownloadListToolStripMenuItem1, Me.ToolStripSeparator15, Me.OpenThisURLInTheYouTubePlayerToolStripMenuItem, Me.OpenThisURLInYourDefaultInternetBrowserToolStripMenuItem, Me.ToolStripSeparator16, Me.ToolStripMenuItem4, Me.CopyTheTextToolStripMenuItem1, Me.ToolStripSeparator17, Me.SearchThisInYouTubeToolStripMenuItem, Me.AddTheTextToTheSearchKeeperToolStripMenuItem})
        Me.webbrowsercontextmenu.Name = "webbrowsercontextmenu"
        Me.webbrowsercontextmenu.Size = New System.Drawing.Size(319, 176)
        '
        'AddToTheDownloadListToolStripMenuItem1
        '
        Me.AddToTheDownloadListToolStripMenuItem1.Name = "AddToTheDownloadListToolStripMenuItem1"
        Me.AddToTheDownloadListToolStripMenuItem1.Size = New System.Drawing.Size(318, 22)
        Me.AddToTheDownloadListToolStripMenuItem1.Text = "Add to the Download List"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(315, 6)
        '
        'OpenThisURLInTheYouTubePlayerToolStripMenuItem
        '
        Me.OpenThisURLInTheYouTubePlayerToolStripMenuItem.Name = "OpenThisURLInTheYouTubePlayerToolStripMenuItem"
        Me.OpenThisURLInTheYouTubePlayerToolStripMenuItem.Size = New System.Drawing.Size(318, 22)
        Me.OpenThisURLInTheYouTubePlayerToolStripMenuItem.Text = "Open this URL in the YouTube Player"
        '
        'OpenThisURLInYourDefaultInternetBrowserToolStripMenuItem
        '
        Me.OpenThisURLInYourDefaultInternetBrowserToolStripMenuItem.Name = "OpenThisURLInYourDefaultInternetBrowserToolStripMenuItem"
        Me.OpenThisURLInYourDefaultInternetBrowserToolStripMenuItem.Size = New System.Drawing.Size(318, 22)
        Me.OpenThisURLInYourDefaultInternetBrowserToolStripMenuItem.Text = "Open this URL in your default Internet Browser"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(315, 6)
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(318, 22)
        Me.ToolStripMenuItem4.Text = "Copy URL"
        '
        'CopyTheTextToolStripMenuItem1
        '
        Me.CopyTheTextToolStripMenuItem1.Name = "CopyTheTextToolStripMenuItem1"
        Me.CopyTheTextToolStripMenuItem1.Size = New System.Drawing.Size(318, 22)
        Me.CopyTheTextToolStripMenuItem1.Text = "Copy the text"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(315, 6)
        '
        'SearchThisInYouTubeToolStripMenuItem
        '
        Me.SearchThisInYouTubeToolStripMenuItem.Name = "SearchThisInYouTubeToolStripMenuItem"
        Me.SearchThisInYouTubeToolStripMenuItem.Size = New System.Drawing.Size(318, 22)
        Me.SearchThisInYouTubeToolStripMenuItem.Text = "Search this in YouTube"
        '
        'AddTheTextToTheSearchKeeperToolStripMenuItem
        '
        Me.AddTheTextToTheSearchKeeperToolStripMenuItem.Name = "AddTheTextToTheSearchKeeperToolStripMenuItem"
        Me.AddTheTextToTheSearchKeeperToolStripMenuItem.Size = New System.Drawing.Size(318, 22)
        Me.AddTheTextToTheSearchKeeperToolStripMenuItem.Text = "Add the text to the Search Keeper"
        '
        'progressweb
        '
        Me.progressweb.BackColor = System.Drawing.Color.White
        Me.progressweb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.progressweb.Location = New System.Drawing.Point(805, 564)
        Me.progressweb.Name = "progressweb"
        Me.progressweb.Size = New System.Drawing.Size(339, 22)
        Me.progressweb.TabIndex = 11
        Me.progressweb.Value = 100
        '
        'webcontextmenu
        '
        Me.webcontextmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GoogleAndYouTubeAccountToolStripMenuItem, Me.ToolStripSeparator10, Me.LastVisitedChannelsToolStripMenuItem, Me.AddToFavoritesToolStripMenuItem1, Me.FavoritesToolStripMenuItem, Me.ToolStripSeparator11, Me.CopyThisURLToolStripMenuItem1, Me.PasteAndGoToolStripMenuItem, Me.OpenInYourDefaultBrowserToolStripMenuItem, Me.ToolStripSeparator12, Me.AddSomethingInTheSearchKeeperToolStripMenuItem, Me.ToolStripSeparator4, Me.OptionsToolStripMenuItem, Me.ShowTheMainWindowToolStripMenuItem})
        Me.webcontextmenu.Name = "webcontextmenu"
        Me.webcontextmenu.Size = New System.Drawing.Size(267, 248)
        '
        'GoogleAndYouTubeAccountToolStripMenuItem
        '
        Me.GoogleAndYouTubeAccountToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LogInToolStripMenuItem, Me.LogOutToolStripMenuItem})
        Me.GoogleAndYouTubeAccountToolStripMenuItem.Name = "GoogleAndYouTubeAccountToolStripMenuItem"
        Me.GoogleAndYouTubeAccountToolStripMenuItem.Size = New System.Drawing.Size(266, 22)
        Me.GoogleAndYouTubeAccountToolStripMenuItem.Text = "Google and YouTube Account"
        '
        'LogInToolStripMenuItem
        '
        Me.LogInToolStripMenuItem.Name = "LogInToolStripMenuItem"
        Me.LogInToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.LogInToolStripMenuItem.Text = "Log In"
        '
        'LogOutToolStripMenuItem
        '
        Me.LogOutToolStripMenuItem.Name = "LogOutToolStripMenuItem"
        Me.LogOutToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.LogOutToolStripMenuItem.Text = "Log Out"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(263, 6)
        '
        'LastVisitedChannelsToolStripMenuItem
        '
        Me.LastVisitedChannelsToolStripMenuItem.Name = "LastVisitedChannelsToolStripMenuItem"
        Me.LastVisitedChannelsToolStripMenuItem.Size = New System.Drawing.Size(266, 22)
        Me.LastVisitedChannelsToolStripMenuItem.Text = "Last Visited Channel"
        '
        'AddToFavoritesToolStripMenuItem1
        '
        Me.AddToFavoritesToolStripMenuItem1.Name = "AddToFavoritesToolStripMenuItem1"
        Me.AddToFavoritesToolStripMenuItem1.Size = New System.Drawing.Size(266, 22)
        Me.AddToFavoritesToolStripMenuItem1.Text = "Add To Favorites"
        '
        'FavoritesToolStripMenuItem
        '
        Me.FavoritesToolStripMenuItem.Name = "FavoritesToolStripMenuItem"
        Me.FavoritesToolStripMenuItem.Size = New System.Drawing.Size(266, 22)
        Me.FavoritesToolStripMenuItem.Text = "Favorites"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(263, 6)
        '
        'CopyThisURLToolStripMenuItem1
        '
        Me.CopyThisURLToolStripMenuItem1.Name = "CopyThisURLToolStripMenuItem1"
        Me.CopyThisURLToolStripMenuItem1.Size = New System.Drawing.Size(266, 22)
        Me.CopyThisURLToolStripMenuItem1.Text = "Copy this URL"
        '
        'PasteAndGoToolStripMenuItem
        '
        Me.PasteAndGoToolStripMenuItem.Name = "PasteAndGoToolStripMenuItem"
        Me.PasteAndGoToolStripMenuItem.Size = New System.Drawing.Size(266, 22)
        Me.PasteAndGoToolStripMenuItem.Text = "Paste and Go"
        '
        'OpenInYourDefaultBrowserToolStripMenuItem
        '
        Me.OpenInYourDefaultBrowserToolStripMenuItem.Name = "OpenInYourDefaultBrowserToolStripMenuItem"
        Me.OpenInYourDefaultBrowserToolStripMenuItem.Size = New System.Drawing.Size(266, 22)
        Me.OpenInYourDefaultBrowserToolStripMenuItem.Text = "Open in your Default Browser"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(263, 6)
        '
        'AddSomethingInTheSearchKeeperToolStripMenuItem
        '
        Me.AddSomethingInTheSearchKeeperToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox4, Me.ToolStripMenuItem1})
        Me.AddSomethingInTheSearchKeeperToolStripMenuItem.Name = "AddSomethingInTheSearchKeeperToolStripMenuItem"
        Me.AddSomethingInTheSearchKeeperToolStripMenuItem.Size = New System.Drawing.Size(266, 22)
        Me.AddSomethingInTheSearchKeeperToolStripMenuItem.Text = "Add something in the Search Keeper"
        '
        'ToolStripTextBox4
        '
        Me.ToolStripTextBox4.BackColor = System.Drawing.SystemColors.Window
        Me.ToolStripTextBox4.Name = "ToolStripTextBox4"
        Me.ToolStripTextBox4.Size = New System.Drawing.Size(400, 23)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(460, 22)
        Me.ToolStripMenuItem1.Text = "Add"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(263, 6)
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UseTheIntegratedAdblockexperimentalToolStripMenuItem, Me.ShowTheStatusBarInNonfullscreenModeToolStripMenuItem, Me.ShowANotificationIfTheWindowDoesntHaveTheFocusToolStripMenuItem})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(266, 22)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'UseTheIntegratedAdblockexperimentalToolStripMenuItem
        '
        Me.UseTheIntegratedAdblockexperimentalToolStripMenuItem.CheckOnClick = true
        Me.UseTheIntegratedAdblockexperimentalToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.UseTheIntegratedAdblockexperimentalToolStripMenuItem.Checked = My.MySettings.Default.useadblock
        Me.UseTheIntegratedAdblockexperimentalToolStripMenuItem.Name = "UseTheIntegratedAdblockexperimentalToolStripMenuItem"
        Me.UseTheIntegratedAdblockexperimentalToolStripMenuItem.Size = New System.Drawing.Size(373, 22)
        Me.UseTheIntegratedAdblockexperimentalToolStripMenuItem.Text = "Use the Integrated Adblock (experimental)"
        '
        'ShowTheStatusBarInNonfullscreenModeToolStripMenuItem
        '
        Me.ShowTheStatusBarInNonfullscreenModeToolStripMenuItem.Checked = true
        Me.ShowTheStatusBarInNonfullscreenModeToolStripMenuItem.CheckOnClick = true
        Me.ShowTheStatusBarInNonfullscreenModeToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ShowTheStatusBarInNonfullscreenModeToolStripMenuItem.Name = "ShowTheStatusBarInNonfullscreenModeToolStripMenuItem"
        Me.ShowTheStatusBarInNonfullscreenModeToolStripMenuItem.Size = New System.Drawing.Size(373, 22)
        Me.ShowTheStatusBarInNonfullscreenModeToolStripMenuItem.Text = "Show the Status Bar in non-fullscreen mode"
        '
        'ShowANotificationIfTheWindowDoesntHaveTheFocusToolStripMenuItem
        '
        Me.ShowANotificationIfTheWindowDoesntHaveTheFocusToolStripMenuItem.Checked = true
        Me.ShowANotificationIfTheWindowDoesntHaveTheFocusToolStripMenuItem.CheckOnClick = true
        Me.ShowANotificationIfTheWindowDoesntHaveTheFocusToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ShowANotificationIfTheWindowDoesntHaveTheFocusToolStripMenuItem.Name = "ShowANotificationIfTheWindowDoesntHaveTheFocusToolStripMenuItem"
        Me.ShowANotificationIfTheWindowDoesntHaveTheFocusToolStripMenuItem.Size = New System.Drawing.Size(373, 22)
        Me.ShowANotificationIfTheWindowDoesntHaveTheFocusToolStripMenuItem.Text = "Show a notification if the window doesn't have the focus"
        '
        'ShowTheMainWindowToolStripMenuItem
        '
        Me.ShowTheMainWindowToolStripMenuItem.Name = "ShowTheMainWindowToolStripMenuItem"
        Me.ShowTheMainWindowToolStripMenuItem.Size = New System.Drawing.Size(266, 22)
        Me.ShowTheMainWindowToolStripMenuItem.Text = "Show the Main Window"
        '
        'addcontext
        '
        Me.addcontext.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RemoveFromTheDownloadListToolStripMenuItem, Me.ToolStripSeparator14, Me.AddThePreviousURLToTheDownloadListToolStripMenuItem})
        Me.addcontext.Name = "addcontext"
        Me.addcontext.Size = New System.Drawing.Size(301, 54)
        '
        'RemoveFromTheDownloadListToolStripMenuItem
        '
        Me.RemoveFromTheDownloadListToolStripMenuItem.Name = "RemoveFromTheDownloadListToolStripMenuItem"
        Me.RemoveFromTheDownloadListToolStripMenuItem.Size = New System.Drawing.Size(300, 22)
        Me.RemoveFromTheDownloadListToolStripMenuItem.Text = "Remove from the Download List"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(297, 6)
        '
        'AddThePreviousURLToTheDownloadListToolStripMenuItem
        '
        Me.AddThePreviousURLToTheDownloadListToolStripMenuItem.Name = "AddThePreviousURLToTheDownloadListToolStripMenuItem"
        Me.AddThePreviousURLToTheDownloadListToolStripMenuItem.Size = New System.Drawing.Size(300, 22)
        Me.AddThePreviousURLToTheDownloadListToolStripMenuItem.Text = "Add the previous URL to the Download List"
        '
        'info
        '
        Me.info.ContextMenuStrip = Me.infocontext
        Me.info.Icon = CType(resources.GetObject("info.Icon"),System.Drawing.Icon)
        Me.info.Text = "YouTube Player"
        Me.info.Visible = true
        '
        'infocontext
        '
        Me.infocontext.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CurrentlyPlayingToolStripMenuItem, Me.ShowTheWindowToolStripMenuItem, Me.ToolStripSeparator18, Me.AddToTheDownloadListToolStripMenuItem2, Me.RemoveFromTheDownloadListToolStripMenuItem1, Me.AddThePreviousURLToTheDownloadListToolStripMenuItem1, Me.ToolStripSeparator19, Me.CloseToolStripMenuItem})
        Me.infocontext.Name = "infocontext"
        Me.infocontext.Size = New System.Drawing.Size(301, 148)
        '
        'CurrentlyPlayingToolStripMenuItem
        '
        Me.CurrentlyPlayingToolStripMenuItem.Enabled = false
        Me.CurrentlyPlayingToolStripMenuItem.Name = "CurrentlyPlayingToolStripMenuItem"
        Me.CurrentlyPlayingToolStripMenuItem.Size = New System.Drawing.Size(300, 22)
        Me.CurrentlyPlayingToolStripMenuItem.Text = "Currently Playing : "
        '
        'ShowTheWindowToolStripMenuItem
        '
        Me.ShowTheWindowToolStripMenuItem.Name = "ShowTheWindowToolStripMenuItem"
        Me.ShowTheWindowToolStripMenuItem.Size = New System.Drawing.Size(300, 22)
        Me.ShowTheWindowToolStripMenuItem.Text = "Show the Window"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(297, 6)
        '
        'AddToTheDownloadListToolStripMenuItem2
        '
        Me.AddToTheDownloadListToolStripMenuItem2.Name = "AddToTheDownloadListToolStripMenuItem2"
        Me.AddToTheDownloadListToolStripMenuItem2.Size = New System.Drawing.Size(300, 22)
        Me.AddToTheDownloadListToolStripMenuItem2.Text = "Add to the Download List"
        '
        'RemoveFromTheDownloadListToolStripMenuItem1
        '
        Me.RemoveFromTheDownloadListToolStripMenuItem1.Name = "RemoveFromTheDownloadListToolStripMenuItem1"
        Me.RemoveFromTheDownloadListToolStripMenuItem1.Size = New System.Drawing.Size(300, 22)
        Me.RemoveFromTheDownloadListToolStripMenuItem1.Text = "Remove from the Download List"
        '
        'AddThePreviousURLToTheDownloadListToolStripMenuItem1
        '
        Me.AddThePreviousURLToTheDownloadListToolStripMenuItem1.Name = "AddThePreviousURLToTheDownloadListToolStripMenuItem1"
        Me.AddThePreviousURLToTheDownloadListToolStripMenuItem1.Size = New System.Drawing.Size(300, 22)
        Me.AddThePreviousURLToTheDownloadListToolStripMenuItem1.Text = "Add the Previous URL to the Download List"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(297, 6)
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(300, 22)
        Me.CloseToolStripMenuItem.Text = "Close VideoDownloader"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 70!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30!))
        Me.TableLayoutPanel2.Controls.Add(Me.GroupBox2, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.status, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.progressweb, 1, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1147, 589)
        Me.TableLayoutPanel2.TabIndex = 9
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.IsSplitterFixed = true
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TableLayoutPanel1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TableLayoutPanel2)
        Me.SplitContainer1.Size = New System.Drawing.Size(1147, 621)
        Me.SplitContainer1.SplitterDistance = 28
        Me.SplitContainer1.TabIndex = 10
        '
        'player
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1147, 621)
        Me.ContextMenuStrip = Me.generalctxtmenu
        Me.Controls.Add(Me.SplitContainer1)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.KeyPreview = true
        Me.MinimumSize = New System.Drawing.Size(154, 112)
        Me.Name = "player"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "YouTube Website"
        Me.generalctxtmenu.ResumeLayout(false)
        Me.TableLayoutPanel1.ResumeLayout(false)
        Me.TableLayoutPanel1.PerformLayout
        Me.addresscontext.ResumeLayout(false)
        Me.GroupBox2.ResumeLayout(false)
        Me.webbrowsercontextmenu.ResumeLayout(false)
        Me.webcontextmenu.ResumeLayout(false)
        Me.addcontext.ResumeLayout(false)
        Me.infocontext.ResumeLayout(false)
        Me.TableLayoutPanel2.ResumeLayout(false)
        Me.SplitContainer1.Panel1.ResumeLayout(false)
        Me.SplitContainer1.Panel2.ResumeLayout(false)
        CType(Me.SplitContainer1,System.ComponentModel.ISupportInitialize).EndInit
        Me.SplitContainer1.ResumeLayout(false)
        Me.ResumeLayout(false)

    End Sub
End Class
