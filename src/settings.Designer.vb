<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class settings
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.automanage = New System.Windows.Forms.CheckBox()
        Me.autoclose = New System.Windows.Forms.CheckBox()
        Me.autoempty = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.outputformatdefaut = New System.Windows.Forms.ComboBox()
        Me.outputtypedefaut = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.dllistgridlines = New System.Windows.Forms.CheckBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.autoupdate = New System.Windows.Forms.CheckBox()
        Me.updatemain = New System.Windows.Forms.Button()
        Me.updateytdl = New System.Windows.Forms.Button()
        Me.cachefolder = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.okbutton = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(3, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(794, 409)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TableLayoutPanel1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(786, 383)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "General Settings"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 230.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 230.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 230.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox7, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox3, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox1, 3, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 170.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(780, 377)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.TableLayoutPanel9)
        Me.GroupBox7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox7.Location = New System.Drawing.Point(278, 106)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(224, 164)
        Me.GroupBox7.TabIndex = 6
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Downloading Parameters"
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 1
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.automanage, 0, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.autoclose, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.autoempty, 0, 2)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(3, 16)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 3
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(218, 145)
        Me.TableLayoutPanel9.TabIndex = 0
        '
        'automanage
        '
        Me.automanage.AutoSize = True
        Me.automanage.Checked = Global.VideoDownloader.My.MySettings.Default.automanage
        Me.automanage.CheckState = System.Windows.Forms.CheckState.Checked
        Me.automanage.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.VideoDownloader.My.MySettings.Default, "automanage", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.automanage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.automanage.Location = New System.Drawing.Point(3, 51)
        Me.automanage.Name = "automanage"
        Me.automanage.Size = New System.Drawing.Size(212, 42)
        Me.automanage.TabIndex = 2
        Me.automanage.Text = "Automatically manage youtube-dl and it's output"
        Me.automanage.UseVisualStyleBackColor = True
        '
        'autoclose
        '
        Me.autoclose.AutoSize = True
        Me.autoclose.Checked = Global.VideoDownloader.My.MySettings.Default.autoclose
        Me.autoclose.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.VideoDownloader.My.MySettings.Default, "autoclose", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.autoclose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.autoclose.Location = New System.Drawing.Point(3, 3)
        Me.autoclose.Name = "autoclose"
        Me.autoclose.Size = New System.Drawing.Size(212, 42)
        Me.autoclose.TabIndex = 1
        Me.autoclose.Text = "Close automatically the program when all downloads are finished"
        Me.autoclose.UseVisualStyleBackColor = True
        '
        'autoempty
        '
        Me.autoempty.AutoSize = True
        Me.autoempty.Checked = Global.VideoDownloader.My.MySettings.Default.autoempty
        Me.autoempty.CheckState = System.Windows.Forms.CheckState.Checked
        Me.autoempty.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.VideoDownloader.My.MySettings.Default, "autoempty", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.autoempty.Dock = System.Windows.Forms.DockStyle.Fill
        Me.autoempty.Location = New System.Drawing.Point(3, 99)
        Me.autoempty.Name = "autoempty"
        Me.autoempty.Size = New System.Drawing.Size(212, 43)
        Me.autoempty.TabIndex = 3
        Me.autoempty.Text = "Clear the Download List after downloading"
        Me.autoempty.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TableLayoutPanel7)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox3.Location = New System.Drawing.Point(48, 106)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(224, 164)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Default Output Format"
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 1
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.outputformatdefaut, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.outputtypedefaut, 0, 0)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(3, 16)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 2
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(218, 145)
        Me.TableLayoutPanel7.TabIndex = 1
        '
        'outputformatdefaut
        '
        Me.outputformatdefaut.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.outputformatdefaut.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.VideoDownloader.My.MySettings.Default, "outputformatdefaut", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.outputformatdefaut.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.outputformatdefaut.FormattingEnabled = True
        Me.outputformatdefaut.Items.AddRange(New Object() {"AAC", "FLAC", "MP3", "M4A", "VORBIS", "WAV"})
        Me.outputformatdefaut.Location = New System.Drawing.Point(3, 98)
        Me.outputformatdefaut.Name = "outputformatdefaut"
        Me.outputformatdefaut.Size = New System.Drawing.Size(212, 21)
        Me.outputformatdefaut.TabIndex = 12
        Me.outputformatdefaut.Text = Global.VideoDownloader.My.MySettings.Default.outputformatdefaut
        '
        'outputtypedefaut
        '
        Me.outputtypedefaut.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.outputtypedefaut.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.VideoDownloader.My.MySettings.Default, "outputtypedefaut", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.outputtypedefaut.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.outputtypedefaut.FormattingEnabled = True
        Me.outputtypedefaut.Items.AddRange(New Object() {"Audio Only", "Video and Audio"})
        Me.outputtypedefaut.Location = New System.Drawing.Point(3, 25)
        Me.outputtypedefaut.Name = "outputtypedefaut"
        Me.outputtypedefaut.Size = New System.Drawing.Size(212, 21)
        Me.outputtypedefaut.TabIndex = 11
        Me.outputtypedefaut.Text = Global.VideoDownloader.My.MySettings.Default.outputtypedefaut
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel3)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(508, 106)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(224, 164)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Download List Settings"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.dllistgridlines, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 16)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 145.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(218, 145)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'dllistgridlines
        '
        Me.dllistgridlines.AutoSize = True
        Me.dllistgridlines.Checked = Global.VideoDownloader.My.MySettings.Default.dllistgridlines
        Me.dllistgridlines.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.VideoDownloader.My.MySettings.Default, "dllistgridlines", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.dllistgridlines.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dllistgridlines.Location = New System.Drawing.Point(3, 3)
        Me.dllistgridlines.Name = "dllistgridlines"
        Me.dllistgridlines.Size = New System.Drawing.Size(212, 139)
        Me.dllistgridlines.TabIndex = 0
        Me.dllistgridlines.Text = "Show Grid Lines"
        Me.dllistgridlines.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TableLayoutPanel6)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(786, 383)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Update and Files"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 6
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 170.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 85.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 85.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 170.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.autoupdate, 4, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.updatemain, 2, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.updateytdl, 1, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.cachefolder, 1, 1)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 4
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(780, 377)
        Me.TableLayoutPanel6.TabIndex = 1
        '
        'autoupdate
        '
        Me.autoupdate.AutoSize = True
        Me.autoupdate.Checked = Global.VideoDownloader.My.MySettings.Default.updatestartup
        Me.autoupdate.CheckState = System.Windows.Forms.CheckState.Checked
        Me.autoupdate.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.VideoDownloader.My.MySettings.Default, "updatestartup", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.autoupdate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.autoupdate.Location = New System.Drawing.Point(478, 191)
        Me.autoupdate.Name = "autoupdate"
        Me.autoupdate.Size = New System.Drawing.Size(164, 29)
        Me.autoupdate.TabIndex = 10
        Me.autoupdate.Text = "Check for Updates at startup"
        Me.autoupdate.UseVisualStyleBackColor = True
        '
        'updatemain
        '
        Me.TableLayoutPanel6.SetColumnSpan(Me.updatemain, 2)
        Me.updatemain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.updatemain.Location = New System.Drawing.Point(308, 191)
        Me.updatemain.Name = "updatemain"
        Me.updatemain.Size = New System.Drawing.Size(164, 29)
        Me.updatemain.TabIndex = 9
        Me.updatemain.Text = "Update VideoDownloader"
        Me.updatemain.UseVisualStyleBackColor = True
        '
        'updateytdl
        '
        Me.updateytdl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.updateytdl.Location = New System.Drawing.Point(138, 191)
        Me.updateytdl.Name = "updateytdl"
        Me.updateytdl.Size = New System.Drawing.Size(164, 29)
        Me.updateytdl.TabIndex = 8
        Me.updateytdl.Text = "Update the Download Engine"
        Me.updateytdl.UseVisualStyleBackColor = True
        '
        'cachefolder
        '
        Me.TableLayoutPanel6.SetColumnSpan(Me.cachefolder, 4)
        Me.cachefolder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cachefolder.Location = New System.Drawing.Point(138, 156)
        Me.cachefolder.Name = "cachefolder"
        Me.cachefolder.Size = New System.Drawing.Size(504, 29)
        Me.cachefolder.TabIndex = 6
        Me.cachefolder.Text = "Open the Cache Folder"
        Me.cachefolder.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TabControl1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.FlowLayoutPanel1, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(800, 450)
        Me.TableLayoutPanel2.TabIndex = 1
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoSize = True
        Me.FlowLayoutPanel1.Controls.Add(Me.okbutton)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(3, 418)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(794, 29)
        Me.FlowLayoutPanel1.TabIndex = 1
        '
        'okbutton
        '
        Me.okbutton.Location = New System.Drawing.Point(716, 3)
        Me.okbutton.Name = "okbutton"
        Me.okbutton.Size = New System.Drawing.Size(75, 23)
        Me.okbutton.TabIndex = 0
        Me.okbutton.Text = "OK"
        Me.okbutton.UseVisualStyleBackColor = True
        '
        'settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "settings"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Settings"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel9.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents TableLayoutPanel7 As TableLayoutPanel
    Friend WithEvents outputformatdefaut As ComboBox
    Friend WithEvents outputtypedefaut As ComboBox
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents TableLayoutPanel9 As TableLayoutPanel
    Friend WithEvents automanage As CheckBox
    Friend WithEvents autoclose As CheckBox
    Friend WithEvents autoempty As CheckBox
    Friend WithEvents TableLayoutPanel6 As TableLayoutPanel
    Friend WithEvents cachefolder As Button
    Friend WithEvents updateytdl As Button
    Friend WithEvents updatemain As Button
    Friend WithEvents autoupdate As CheckBox
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents okbutton As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents dllistgridlines As CheckBox
End Class
