' Stand-in for the Windows Media Player ActiveX control, which cannot be had here (no COM).
' It renders nothing and plays nothing: it is a plain Control that keeps the URL it is handed,
' with only the members that Form1 uses.
Namespace AxWMPLib
    Public Class AxWindowsMediaPlayer
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Public Property URL As String = ""

        Public Property OcxState As System.Windows.Forms.AxHost.State

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
