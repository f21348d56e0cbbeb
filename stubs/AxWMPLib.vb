' Stand-in for the Windows Media Player ActiveX control (there is no COM here): a hidden control that
' lets frmScore build and open. It holds the members the designer sets; nothing plays through it.

Namespace AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements ISupportInitialize

        Public Property OcxState As AxHost.State

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
