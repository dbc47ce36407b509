''' <summary>
''' The game in a process of its own, for Exit Game, which ends the process: a board with two spots
''' marked, then Change and Exit Game. It prints where the game saves; a further line means the
''' process went on.
''' </summary>
Friend Module ChildProcess

    Sub Main()
        Dim board = BoardWithSpots(3, 4)
        Console.WriteLine(SaveFile())
        WithModal(Sub() Click(board.ChangeButton), Sub(dialog) Click(CType(dialog, frmOptions).Button2))
        Console.WriteLine("The program went on after Exit Game.")
    End Sub

End Module
