Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts from closed windows, with the update server stand-in serving this version.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Private Shared Started As Boolean

    Protected Sub New()
        Serve("version.txt", "1.0.0.0")
        If Not Started Then
            ' The program's requests reach the stand-in through http_proxy, as in the README.
            Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:8766")
            Dim Server As New Threading.Thread(Sub() Assembly.LoadFrom("UpdateServer.exe").EntryPoint.Invoke(Nothing, {New String() {"8766"}}))
            Server.IsBackground = True
            Server.Start()
            Threading.Thread.Sleep(500)
            Started = True
        End If
    End Sub

    ''' <summary>Writes the file that the stand-in answers with for this name.</summary>
    Protected Shared Sub Serve(ByVal Name As String, ByVal Text As String)
        IO.Directory.CreateDirectory("www")
        IO.File.WriteAllText(IO.Path.Combine("www", Name), Text)
    End Sub

    ''' <summary>
    ''' Runs the action and answers the modal windows it opens as a user would: a file dialog gets
    ''' the path typed into "File name" and Open, a message box is read and closed. Returns each
    ''' message box as "caption: text" on a line.
    ''' </summary>
    Protected Shared Function Answer(ByVal Action As Action, Optional ByVal Path As String = Nothing) As String
        Dim Seen As String = ""
        Dim Timer As New Timer With {.Interval = 100}
        AddHandler Timer.Tick,
            Sub()
                Dim Top As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                If Top.GetType().Name = "MessageBoxForm" Then
                    Seen &= Top.Text & ": " & CStr(Top.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Top)) & vbLf
                    Top.Close()
                ElseIf Top.GetType().Name = "DialogForm" Then
                    Top.Controls.OfType(Of ComboBox)().First(Function(Box) Box.DropDownStyle = ComboBoxStyle.DropDown).Text = Path
                    Top.Controls.OfType(Of Button)().First(Function(Button) Button.Text = "Open").PerformClick()
                End If
            End Sub
        Timer.Start()
        Try
            Action()
        Finally
            Timer.Dispose()
        End Try
        Return Seen
    End Function

    ''' <summary>Plays a new empty file of this name through the menu item's file dialog; returns its path.</summary>
    Protected Shared Function Open(ByVal Item As ToolStripMenuItem, ByVal Name As String) As String
        Dim Path As String = IO.Path.Combine(IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "mediaplayerx-tests")).FullName, Name)
        IO.File.WriteAllText(Path, "")
        Answer(Sub() Item.PerformClick(), Path)
        Return Path
    End Function

    ''' <summary>Shows the main window, which asks the update server in Load, failing on any message.</summary>
    Protected Shared Function MainWindow() As media_player_x.Form1
        Assert.Equal("", Answer(Sub() media_player_x.My.MyProject.Forms.Form1.Show()))
        Return media_player_x.My.MyProject.Forms.Form1
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each Window As Form In Application.OpenForms.Cast(Of Form)().ToList()
            Window.Close()
        Next
        ' A start that failed in Load leaves a message that would end the next modal loop at once.
        Application.DoEvents()
    End Sub
End Class
