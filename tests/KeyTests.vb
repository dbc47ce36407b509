''' <summary>
''' Fourteen E presses on a marked board show the cheat message, zero the key count and let Bet One
''' raise the bet to five.
''' </summary>
Public Class KeyTests
    Inherits BoardTest

    <Fact>
    Public Sub KeysAddUpToASettingThatRaisesTheMaxBet()
        Dim board = BoardWithSpots(1, 2)
        For press = 1 To 13
            Key(board, Keys.E)
        Next
        Assert.Equal("Cheats Enabled" & vbCrLf & "Max Bet Increased", Message(Sub() Key(board, Keys.E)))
        Assert.Equal(0, board.iKeysPressed)
        For bet = 2 To 5
            Click(board.BetOneButton)
        Next
        Assert.Equal(5, iAmountBet)
    End Sub

End Class
