<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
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
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.openplayer = New System.Windows.Forms.Button()
        Me.opensettings = New System.Windows.Forms.Button()
        Me.updateytdl = New System.Windows.Forms.Button()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.openplayer)
        Me.FlowLayoutPanel1.Controls.Add(Me.opensettings)
        Me.FlowLayoutPanel1.Controls.Add(Me.updateytdl)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(534, 41)
        Me.FlowLayoutPanel1.TabIndex = 0
        '
        'openplayer
        '
        Me.openplayer.Location = New System.Drawing.Point(3, 3)
        Me.openplayer.Name = "openplayer"
        Me.openplayer.Size = New System.Drawing.Size(164, 29)
        Me.openplayer.TabIndex = 0
        Me.openplayer.Text = "YouTube Website"
        Me.openplayer.UseVisualStyleBackColor = True
        '
        'opensettings
        '
        Me.opensettings.Location = New System.Drawing.Point(173, 3)
        Me.opensettings.Name = "opensettings"
        Me.opensettings.Size = New System.Drawing.Size(164, 29)
        Me.opensettings.TabIndex = 1
        Me.opensettings.Text = "Settings"
        Me.opensettings.UseVisualStyleBackColor = True
        '
        'updateytdl
        '
        Me.updateytdl.Location = New System.Drawing.Point(343, 3)
        Me.updateytdl.Name = "updateytdl"
        Me.updateytdl.Size = New System.Drawing.Size(164, 29)
        Me.updateytdl.TabIndex = 2
        Me.updateytdl.Text = "Update the Download Engine"
        Me.updateytdl.UseVisualStyleBackColor = True
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(534, 41)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VideoDownloader"
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents openplayer As Button
    Friend WithEvents opensettings As Button
    Friend WithEvents updateytdl As Button
End Class
