''' <summary>
''' The game in a process of its own, for the jobs that end the process (Exit Game).
''' </summary>
Friend Module ChildProcess
    Sub Main(ByVal args As String())
    End Sub
End Module
