''' <summary>
''' Stand-in for the Shockwave Flash ActiveX player that Form1's sf1 is. That player is a renderer
''' that can't be had here, and Mono has no ActiveX, so this plain control plays nothing: it keeps
''' the address it is given in Movie and reads it back, and Stop and StopPlay have nothing to halt.
''' </summary>
Namespace AxShockwaveFlashObjects
    Public Class AxShockwaveFlash
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Public Property Movie As String

        Public Property OcxState As System.Windows.Forms.AxHost.State

        Public Sub [Stop]()
        End Sub

        Public Sub StopPlay()
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
