' Stand-in for the Flash ActiveX player (AxShockwaveFlashObjects.AxShockwaveFlash), a renderer
' that can't be had here. It takes the movie path it is given and draws nothing.
Namespace AxShockwaveFlashObjects
    Public Class AxShockwaveFlash
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Public Property Movie As String

        Public Property OcxState As System.Windows.Forms.AxHost.State

        Public Sub Play()
        End Sub

        Public Sub [Stop]()
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
