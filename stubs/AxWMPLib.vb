' Stand-in for the Windows Media Player ActiveX control (AxWMPLib), a device that needs COM and
' is not on this machine: a blank control painted black, as an idle player is.
Namespace Global.AxWMPLib
    Public Class AxWindowsMediaPlayer
        Inherits System.Windows.Forms.Control

        Public Sub New()
            BackColor = System.Drawing.Color.Black
        End Sub
    End Class
End Namespace
