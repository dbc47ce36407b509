''' <summary>
''' Closes a board with chosen state, then opens new boards on a fresh process state with and
''' without the save, checking that closing writes marks, credits, totals, sound and speed and the
''' next start restores them.
''' </summary>
Public Class SaveTests
    Inherits BoardTest

    <Fact>
    Public Sub ClosingSavesTheGameAndTheNextStartReadsItBack()
        Dim board = BoardWithSpots(3, 40)
        ' Shared fields are set just before Close, so the save holds these values rather than
        ' played ones.
        dCredits = 4321
        dTotalCardsDealt = 7
        dTotalCreditsLost = 20
        dTotalCreditsWon = 10
        bSoundEnabled = True
        bFastMode = True
        bTempSoundEnabled = True
        board.Close()

        board = NewBoard(keepSave:=True)
        Assert.Equal({3, 40}, Enumerable.Range(0, 80).Where(Function(spot) board.bSpotMarked(spot)))
        Assert.Same(board.objCheck, Cell(board, 40).Image)
        Assert.Equal("2", board.SpotsMarkedLabel.Text)
        Assert.Equal("4,321", board.CreditsLabel.Text)
        ' Won 10 over lost 20 gives 50.00%.
        Assert.Equal("Overall Keno Return: 50.00%", board.KenoReturnLabel.Text)
        Assert.Equal("Total Boards Played: 7", board.CardsDealtLabel.Text)
        Assert.True(bSoundEnabled And bFastMode And bTempSoundEnabled)
        Assert.Equal(5, lGameSpeed)
        Assert.Equal(500, board.SpeedControl.Value)
        Assert.Equal("Play Max Coins", board.CenterStatusLabel.Text)
        board.Close()

        ' Without keepSave the save is deleted, so defaults return.
        board = NewBoard()
        Assert.Equal(0, board.iTotalMarked)
        Assert.Equal("5,000", board.CreditsLabel.Text)
        Assert.Equal("Total Boards Played: 0", board.CardsDealtLabel.Text)
        Assert.False(bSoundEnabled Or bFastMode Or bTempSoundEnabled)
        Assert.Equal(305, board.SpeedControl.Value)
        Assert.Equal("Click Bet One to Mark Cards!", board.CenterStatusLabel.Text)
    End Sub

End Class
