' Stand-in for the Windows Media Player ActiveX control (AxWMPLib), which needs COM and cannot be
' hosted here. It keeps the address, state and settings that the board gives it and plays nothing.
Namespace Global.AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Public Property URL As String
        Public Property OcxState As System.Windows.Forms.AxHost.State
        Public ReadOnly Property settings As New PlayerSettings

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Public Class PlayerSettings
            Public Property volume As Integer
            Public Property mute As Boolean
            ' The play modes ("loop" and the like), each as the last setMode call left it.
            Friend ReadOnly Modes As New System.Collections.Generic.Dictionary(Of String, Boolean)

            Public Sub setMode(mode As String, value As Boolean)
                Modes(mode) = value
            End Sub
        End Class
    End Class
End Namespace
