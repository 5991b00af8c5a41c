' Stand-in for the Shockwave Flash ActiveX control, which cannot run here. It shows nothing: it
' only keeps the address of the movie it was asked to load.

Namespace AxShockwaveFlashObjects
    Public Class AxShockwaveFlash
        Inherits System.Windows.Forms.Control

        Public Property Movie As String

        Public Sub LoadMovie(ByVal layer As Integer, ByVal url As String)
            Movie = url
        End Sub
    End Class
End Namespace
