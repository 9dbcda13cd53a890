''' <summary>
''' When the window loads with a network available, it downloads the published version list and
''' either reports the running version as current or reveals btnDownload, whose click opens the
''' download page in the system's default handler.
''' </summary>
Public Class updater

    Private Sub updater_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Without a network nothing is fetched, and Label1 and btnDownload are left as they were.
        If My.Computer.Network.IsAvailable = True Then
            Dim Text As String
            Try
                Text = New System.Net.WebClient().DownloadString("http://updates.example/quaverex_software/media_player_x/version.txt")
            Catch ex As System.Net.WebException
                Label1.Text = "The update server can't be reached. Please try again."
                Exit Sub
            End Try
            If Text.Contains(Application.ProductVersion) Then
                Label1.Text = "Media Player X " & Application.ProductVersion & " is the current version."
            Else
                Label1.Text = "A newer version of Media Player X is available."
                btnDownload.Visible = True
            End If
        End If
    End Sub

    Private Sub btnDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDownload.Click
        System.Diagnostics.Process.Start("http://software-home.example/download-zone")
    End Sub
End Class
