''' <summary>
''' Main media window: its menu handlers show information boxes, open other forms, or pass a chosen
''' file to the wmp control and put the file's path in the title bar. On load it downloads a remote
''' version text and, if the running version isn't found in it, tells the user and opens the
''' download page. The notifications handler follows the same download pattern, but compares the
''' remote text against Label1's current text instead of the version.
''' </summary>
Public Class Form1

    Private Sub VersionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VersionToolStripMenuItem.Click
        ' Application.ProductVersion is read from the assembly's version attributes, so the box
        ' shows whatever version the build declares.
        MessageBox.Show(Application.ProductVersion, "Version Informations", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub MediaPlayerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MediaPlayerToolStripMenuItem.Click
        MessageBox.Show("Media Player X Information page is not available at this moment.", "About Media Player X", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub FreeUsefulProgramsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FreeUsefulProgramsToolStripMenuItem.Click
        ' Process.Start hands a web address to the system's default handler, usually the browser,
        ' and returns without waiting for it.
        Process.Start("http://software-home.example/")
    End Sub

    Private Sub KeyboardShortcutsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardShortcutsToolStripMenuItem.Click
        shortcuts.Show()
    End Sub

    Private Sub PlaylistToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlaylistToolStripMenuItem.Click
        playlist.Show()
    End Sub

    Private Sub CheckForUpdatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckForUpdatesToolStripMenuItem.Click
        updater.Show()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This runs before the network check, so the playlist entry stays enabled even when Load
        ' leaves early at the Exit Sub below.
        PlaylistToolStripMenuItem.Enabled = True
        ' IsAvailable only reports that some network connection exists. When the server can't be
        ' reached or answers with an error, GetResponse throws and the program starts without the check.
        If My.Computer.Network.IsAvailable = True Then
            Dim Request As System.Net.HttpWebRequest
            ' Create returns a WebRequest; assigning it to an HttpWebRequest relies on the http
            ' scheme and on VB's implicit conversion.
            Request = System.Net.HttpWebRequest.Create("http://updates.example/quaverex_software/media_player_x/version.txt")
            Dim Response As System.Net.HttpWebResponse
            ' GetResponse blocks the UI thread inside Load, so the window appears only after the
            ' download finishes.
            Try
                Response = Request.GetResponse
            Catch ex As System.Net.WebException
                ' A failed request ends Load quietly, so the version comparison never runs and the
                ' user sees no message.
                Exit Sub
            End Try
            Dim Reader As System.IO.StreamReader
            Reader = New System.IO.StreamReader(Response.GetResponseStream())
            Dim Text As String
            Text = Reader.ReadToEnd()
            ' The whole body is read and the reader closed before any message box can wait on the
            ' user, so the response isn't held open meanwhile.
            Reader.Close()
            If Text.Contains(Application.ProductVersion) Then

            Else
                ' Any text that lacks the running version counts as a newer release. The box
                ' blocks until OK, then the page opens and the form still finishes loading.
                MessageBox.Show("New Version available. After clicking on OK button you will be redirected on Download Page.", "Quaverex Updater Plug In 1.0beta (OnlyPremium)", MessageBoxButtons.OK, MessageBoxIcon.Information)
                System.Diagnostics.Process.Start("http://software-home.example/download-zone")
            End If
        End If
    End Sub

    Private Sub VideoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VideoToolStripMenuItem.Click
        ' Only an OK result changes anything; Cancel leaves the current media and title as they
        ' were.
        If OpenVideoDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The dialogs allow multiple selection, but FileName holds only the first selected
            ' file, so only that file is played.
            wmp.URL = OpenVideoDialog.FileName
            ' The title bar shows the full path of the opened file.
            Me.Text = OpenVideoDialog.FileName
        End If
    End Sub

    Private Sub AudioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AudioToolStripMenuItem.Click
        If OpenAudioDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Same flow as the video handler with a different dialog; assigning URL replaces
            ' whatever wmp had loaded.
            wmp.URL = OpenAudioDialog.FileName
            Me.Text = OpenAudioDialog.FileName
        End If
    End Sub

    Private Sub ImageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImageToolStripMenuItem.Click
        If OpenImageDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            wmp.URL = OpenImageDialog.FileName
            Me.Text = OpenImageDialog.FileName
        End If
    End Sub

    Private Sub OtherExtensionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OtherExtensionToolStripMenuItem.Click
        If OpenAnyFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' This dialog's filter may differ, but the file is handed to wmp exactly like the
            ' others.
            wmp.URL = OpenAnyFileDialog.FileName
            Me.Text = OpenAnyFileDialog.FileName
        End If
    End Sub

    Private Sub CheckNotificationsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckNotificationsToolStripMenuItem.Click
        ' Unlike Load, this check tells the user when there is no network or the request fails,
        ' using the same error box in both cases.
        If My.Computer.Network.IsAvailable = True Then
            Dim Request As System.Net.HttpWebRequest
            Request = System.Net.HttpWebRequest.Create("http://updates.example/quaverex_software/media_player_x/Notifications.txt")
            Dim Response As System.Net.HttpWebResponse
            Try
                Response = Request.GetResponse
            Catch ex As System.Net.WebException
                MessageBox.Show("We lost Secure SSL (HTTPS) connection with server. Please try again.", "Quaverex Network Plug In 1.3beta (OnlyPremium)", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try
            Dim Reader As System.IO.StreamReader
            Reader = New System.IO.StreamReader(Response.GetResponseStream())
            Dim Data As String
            Data = Reader.ReadToEnd()
            Reader.Close()
            ' Label1's current text acts as a marker: if Label1 reads "N5" and the downloaded text
            ' contains "N5", nothing is new. Any text without it opens the Notifications window
            ' instead.
            If Data.Contains(Label1.Text) Then
                MessageBox.Show("No new notifications to show.", "No new notifications", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                Notifications.Show()
                Exit Sub
            End If
        Else
            MessageBox.Show("We lost Secure SSL (HTTPS) connection with server. Please try again.", "Quaverex Network Plug In 1.3beta (OnlyPremium)", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub
End Class
