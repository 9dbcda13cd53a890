' Keeps a playlist as two listboxes kept in step by index: File_Name shows each file's name and
' File_Location holds the full URL taken from Form1.wmp. Adding reads whatever URL the player
' currently has, so a file must be played first. Selecting a name selects the matching location,
' double-clicking hands that location back to the player, and removing deletes the selected entry
' from each list.
Imports System.Windows.Forms

Public Class playlist
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' add the played file's name and its full location to the playlist
        File_Name.Items.Add(System.IO.Path.GetFileName(Form1.wmp.URL))
        File_Location.Items.Add(Form1.wmp.URL)
    End Sub


    ''' <summary>
    ''' This works because btnAdd_Click fills both lists together, so equal indexes match; when
    ''' nothing is selected, -1 clears both selections.
    ''' </summary>
    Private Sub File_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles File_Name.SelectedIndexChanged
        ' locate where the selected item with both listbox ( like some sort of indexed listbox )
        File_Location.SelectedIndex = File_Name.SelectedIndex
    End Sub


    Private Sub File_Name_DoubleClick(sender As Object, e As EventArgs) Handles File_Name.DoubleClick
        Form1.wmp.URL = File_Location.SelectedItem
    End Sub


    Private Sub BtnRemove_Click(sender As Object, e As EventArgs) Handles BtnRemove.Click

        If File_Location.SelectedIndex <> -1 Then

            File_Location.Items.Remove(File_Location.SelectedItem)

        Else
            MessageBox.Show("Nothing Selected!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If


        If File_Name.SelectedIndex <> -1 Then

            File_Name.Items.Remove(File_Name.SelectedItem)

        Else
            MessageBox.Show("Nothing Selected!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If


    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        MessageBox.Show("First play any file from Player window, then click Add or remove to add or remove file(s) from play list.", "Media Player X", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub


    Private Sub playlist_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
