<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Notifications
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Notifications))
        Me.NotificationsList = New System.Windows.Forms.WebBrowser()
        Me.SuspendLayout()
        '
        'NotificationsList
        '
        Me.NotificationsList.AllowNavigation = False
        Me.NotificationsList.AllowWebBrowserDrop = False
        Me.NotificationsList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NotificationsList.IsWebBrowserContextMenuEnabled = False
        Me.NotificationsList.Location = New System.Drawing.Point(0, 0)
        Me.NotificationsList.MinimumSize = New System.Drawing.Size(20, 20)
        Me.NotificationsList.Name = "NotificationsList"
        Me.NotificationsList.Size = New System.Drawing.Size(636, 488)
        Me.NotificationsList.TabIndex = 0
        Me.NotificationsList.TabStop = False
        Me.NotificationsList.Url = New System.Uri("http://notices.example/media_player_x/NotificationsList.txt", System.UriKind.Absolute)
        Me.NotificationsList.WebBrowserShortcutsEnabled = False
        '
        'Notifications
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(636, 488)
        Me.Controls.Add(Me.NotificationsList)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Notifications"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Notifications Plugin"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NotificationsList As System.Windows.Forms.WebBrowser
End Class
