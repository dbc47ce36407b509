' Stand-in for Managed DirectX's Microsoft.DirectX.AudioVideoPlayback: no audio device is to be
' had here. Only the members the game calls; opening reads the file, and nothing sounds.
Namespace Microsoft.DirectX.AudioVideoPlayback

    Public Class Audio
        Implements System.IDisposable

        Public Sub New(ByVal fileName As String, ByVal autoRun As Boolean)
            System.IO.File.ReadAllBytes(fileName)
        End Sub

        Public Sub [Stop]()
        End Sub

        Public Sub Dispose() Implements System.IDisposable.Dispose
        End Sub
    End Class

End Namespace
