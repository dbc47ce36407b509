' Stand-in for Managed DirectX's Microsoft.DirectX.DirectSound: a sound device is not to be had
' here. Only the members the game calls; a buffer reads its file, and playing it writes one line
' naming the file to standard output instead of sounding.
Namespace Microsoft.DirectX.DirectSound

    Public Enum CooperativeLevel
        Normal = 1
    End Enum

    Public Enum BufferPlayFlags
        [Default] = 0
    End Enum

    Public Class Device
        Public Sub SetCooperativeLevel(ByVal owner As System.Windows.Forms.Control, ByVal level As CooperativeLevel)
        End Sub
    End Class

    Public Class WaveFormat
    End Class

    Public Class BufferDescription
        Public ControlVolume As Boolean

        Public Sub New(ByVal format As WaveFormat)
        End Sub
    End Class

    Public Class Buffer
        Private ReadOnly sFileName As String

        ''' <summary>Reads the sound file, so a missing file throws as the real buffer does.</summary>
        Public Sub New(ByVal fileName As String, ByVal description As BufferDescription, ByVal device As Device)
            System.IO.File.ReadAllBytes(fileName)
            sFileName = fileName
        End Sub

        Public Sub Play(ByVal priority As Integer, ByVal flags As BufferPlayFlags)
            System.Console.WriteLine("Sound played: " & sFileName)
        End Sub
    End Class

End Namespace
