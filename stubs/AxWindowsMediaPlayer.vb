' Stand-in for the Windows Media Player ActiveX control (AxWMPLib), which needs COM and cannot be
' had here. It is a plain, empty control with only the members that Form1.Designer.vb uses.
Namespace Global.AxWMPLib
    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Public Property OcxState As AxHost.State

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
