<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VideoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AudioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.OtherExtensionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.PlaylistToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KeyboardShortcutsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VersionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckNotificationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MediaPlayerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FreeUsefulProgramsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CheckForUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.wmp = New AxWMPLib.AxWindowsMediaPlayer()
        Me.OpenVideoDialog = New System.Windows.Forms.OpenFileDialog()
        Me.OpenStreamFilesDialog = New System.Windows.Forms.OpenFileDialog()
        Me.OpenAudioDialog = New System.Windows.Forms.OpenFileDialog()
        Me.OpenImageDialog = New System.Windows.Forms.OpenFileDialog()
        Me.OpenAnyFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.wmp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Gainsboro
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.PlaylistToolStripMenuItem, Me.HelpToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(596, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.ToolStripSeparator2})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VideoToolStripMenuItem, Me.AudioToolStripMenuItem, Me.ImageToolStripMenuItem, Me.ToolStripSeparator3, Me.OtherExtensionToolStripMenuItem})
        Me.OpenToolStripMenuItem.Image = My.Resources.Resources.Open_32
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'VideoToolStripMenuItem
        '
        Me.VideoToolStripMenuItem.Image = My.Resources.Resources.video_32
        Me.VideoToolStripMenuItem.Name = "VideoToolStripMenuItem"
        Me.VideoToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.VideoToolStripMenuItem.Text = "Video"
        '
        'AudioToolStripMenuItem
        '
        Me.AudioToolStripMenuItem.Image = My.Resources.Resources.Audio_file_32
        Me.AudioToolStripMenuItem.Name = "AudioToolStripMenuItem"
        Me.AudioToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.AudioToolStripMenuItem.Text = "Audio"
        '
        'ImageToolStripMenuItem
        '
        Me.ImageToolStripMenuItem.Image = My.Resources.Resources.Picture_32
        Me.ImageToolStripMenuItem.Name = "ImageToolStripMenuItem"
        Me.ImageToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.ImageToolStripMenuItem.Text = "Image"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(154, 6)
        '
        'OtherExtensionToolStripMenuItem
        '
        Me.OtherExtensionToolStripMenuItem.Image = My.Resources.Resources.Gnome_Preferences_Other_32
        Me.OtherExtensionToolStripMenuItem.Name = "OtherExtensionToolStripMenuItem"
        Me.OtherExtensionToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.OtherExtensionToolStripMenuItem.Text = "Other Extension"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(149, 6)
        '
        'PlaylistToolStripMenuItem
        '
        Me.PlaylistToolStripMenuItem.Name = "PlaylistToolStripMenuItem"
        Me.PlaylistToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.PlaylistToolStripMenuItem.Text = "Playlist"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KeyboardShortcutsToolStripMenuItem, Me.VersionToolStripMenuItem, Me.CheckNotificationsToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'KeyboardShortcutsToolStripMenuItem
        '
        Me.KeyboardShortcutsToolStripMenuItem.Image = My.Resources.Resources.Desktop_Keyboard_Shortcuts_32
        Me.KeyboardShortcutsToolStripMenuItem.Name = "KeyboardShortcutsToolStripMenuItem"
        Me.KeyboardShortcutsToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.KeyboardShortcutsToolStripMenuItem.Text = "Keyboard Shortcuts"
        '
        'VersionToolStripMenuItem
        '
        Me.VersionToolStripMenuItem.Image = My.Resources.Resources.Info_Vector_32
        Me.VersionToolStripMenuItem.Name = "VersionToolStripMenuItem"
        Me.VersionToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.VersionToolStripMenuItem.Text = "Version"
        '
        'CheckNotificationsToolStripMenuItem
        '
        Me.CheckNotificationsToolStripMenuItem.Image = My.Resources.Resources.Information_blue_32
        Me.CheckNotificationsToolStripMenuItem.Name = "CheckNotificationsToolStripMenuItem"
        Me.CheckNotificationsToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.CheckNotificationsToolStripMenuItem.Text = "Check Notifications"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MediaPlayerToolStripMenuItem, Me.FreeUsefulProgramsToolStripMenuItem, Me.ToolStripSeparator1, Me.CheckForUpdatesToolStripMenuItem})
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'MediaPlayerToolStripMenuItem
        '
        Me.MediaPlayerToolStripMenuItem.Name = "MediaPlayerToolStripMenuItem"
        Me.MediaPlayerToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.MediaPlayerToolStripMenuItem.Text = "Media Player X"
        '
        'FreeUsefulProgramsToolStripMenuItem
        '
        Me.FreeUsefulProgramsToolStripMenuItem.Name = "FreeUsefulProgramsToolStripMenuItem"
        Me.FreeUsefulProgramsToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.FreeUsefulProgramsToolStripMenuItem.Text = "Free Useful Programs"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(183, 6)
        '
        'CheckForUpdatesToolStripMenuItem
        '
        Me.CheckForUpdatesToolStripMenuItem.Image = My.Resources.Resources.Refresh_32
        Me.CheckForUpdatesToolStripMenuItem.Name = "CheckForUpdatesToolStripMenuItem"
        Me.CheckForUpdatesToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.CheckForUpdatesToolStripMenuItem.Text = "Check For Updates"
        '
        'wmp
        '
        Me.wmp.AllowDrop = True
        Me.wmp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wmp.Enabled = True
        Me.wmp.Location = New System.Drawing.Point(0, 24)
        Me.wmp.Name = "wmp"
        Me.wmp.OcxState = CType(resources.GetObject("wmp.OcxState"), System.Windows.Forms.AxHost.State)
        Me.wmp.Size = New System.Drawing.Size(596, 426)
        Me.wmp.TabIndex = 0
        '
        'OpenVideoDialog
        '
        Me.OpenVideoDialog.FileName = "No file selected"
        Me.OpenVideoDialog.Filter = "MP4 File (*.mp4)|*.mp4"
        Me.OpenVideoDialog.Multiselect = True
        Me.OpenVideoDialog.Title = "Play Video in Media Player X"
        '
        'OpenStreamFilesDialog
        '
        Me.OpenStreamFilesDialog.FileName = "No file selected"
        Me.OpenStreamFilesDialog.Filter = "ASX File (*.asx)|*.asx"
        Me.OpenStreamFilesDialog.Multiselect = True
        Me.OpenStreamFilesDialog.Title = "Play Stream in Media Player X"
        '
        'OpenAudioDialog
        '
        Me.OpenAudioDialog.Filter = "MP3 File (*.mp3)|*.mp3"
        Me.OpenAudioDialog.Multiselect = True
        Me.OpenAudioDialog.Title = "Play Audio in Media Player X"
        '
        'OpenImageDialog
        '
        Me.OpenImageDialog.FileName = "No file selected"
        Me.OpenImageDialog.Filter = "JPG File (*.jpg)|*.jpg"
        Me.OpenImageDialog.Multiselect = True
        Me.OpenImageDialog.Title = "Slideshow Image in Media Player X"
        '
        'OpenAnyFileDialog
        '
        Me.OpenAnyFileDialog.FileName = "No file selected"
        Me.OpenAnyFileDialog.Filter = "Any File (*.*)|*.*"
        Me.OpenAnyFileDialog.Multiselect = True
        Me.OpenAnyFileDialog.Title = "Play Any Other file in Media Player X"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(534, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "1.0.0.0"
        Me.Label1.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(596, 450)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.wmp)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Media Player X"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.wmp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents wmp As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VersionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MediaPlayerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FreeUsefulProgramsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KeyboardShortcutsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlaylistToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenVideoDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents CheckForUpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenStreamFilesDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VideoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AudioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OtherExtensionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenAudioDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenImageDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenAnyFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents CheckNotificationsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
