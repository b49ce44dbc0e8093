' Stand-in for the Windows Media Player control (AxWMPLib, WMPLib): no player here, so the control
' only keeps the address and volume it is given.
Namespace WMPLib
    Public Class Settings
        Public Property volume As Integer = 50
    End Class
End Namespace

Namespace AxWMPLib
    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements ISupportInitialize

        Public Property URL As String = ""
        Public ReadOnly Property settings As New WMPLib.Settings
        Public Property OcxState As AxHost.State

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
