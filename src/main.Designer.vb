<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class main
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(main))
        Me.sampleMenuStrip = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.exitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.windowsMediaPlayer = New AxWMPLib.AxWindowsMediaPlayer()
        Me.sampleMenuStrip.SuspendLayout()
        CType(Me.windowsMediaPlayer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'sampleMenuStrip
        '
        Me.sampleMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.sampleMenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.sampleMenuStrip.Name = "sampleMenuStrip"
        Me.sampleMenuStrip.Size = New System.Drawing.Size(292, 24)
        Me.sampleMenuStrip.TabIndex = 1
        Me.sampleMenuStrip.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.exitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'exitToolStripMenuItem
        '
        Me.exitToolStripMenuItem.Name = "exitToolStripMenuItem"
        Me.exitToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.exitToolStripMenuItem.Text = "E&xit"
        '
        'windowsMediaPlayer
        '
        Me.windowsMediaPlayer.Enabled = True
        Me.windowsMediaPlayer.Location = New System.Drawing.Point(62, 78)
        Me.windowsMediaPlayer.Name = "windowsMediaPlayer"
        Me.windowsMediaPlayer.OcxState = CType(resources.GetObject("windowsMediaPlayer.OcxState"), System.Windows.Forms.AxHost.State)
        Me.windowsMediaPlayer.Size = New System.Drawing.Size(190, 135)
        Me.windowsMediaPlayer.TabIndex = 2
        '
        'main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Controls.Add(Me.windowsMediaPlayer)
        Me.Controls.Add(Me.sampleMenuStrip)
        Me.MainMenuStrip = Me.sampleMenuStrip
        Me.Name = "main"
        Me.Text = "Audio Part 2 (VB)"
        Me.sampleMenuStrip.ResumeLayout(False)
        Me.sampleMenuStrip.PerformLayout()
        CType(Me.windowsMediaPlayer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents sampleMenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents exitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents windowsMediaPlayer As AxWMPLib.AxWindowsMediaPlayer
End Class
