''' <summary>
''' Tests of the Auto Play dialog as driven from the main board. Each test builds a board with
''' BoardTest helpers and opens the dialog through AutoPlay. The test then checks the shared game
''' totals, the credits and the board's title and buttons. EndingTitle rebuilds the expected title
''' from the change against the 5000 credits that InitiateValues starts with.
''' </summary>
Public Class AutoPlayTests
    Inherits BoardTest

    ''' <summary>Opens Auto Play, lets choose set the dialog, slides to a number of boards (0 leaves the slider) and starts.</summary>
    Private Shared Sub AutoPlay(ByVal board As frmMainBoard, ByVal boards As Integer, Optional ByVal choose As Action(Of frmAutoPlay) = Nothing)
        WithModal(Sub() Click(board.AutoPlayButton),
                  Sub(dialog)
                      Dim autoPlay = CType(dialog, frmAutoPlay)
                      ' choose runs before the slider moves, so it sees the labels the dialog
                      ' first shows.
                      If choose IsNot Nothing Then choose(autoPlay)
                      ' A count of 0 keeps the dialog's own default, which
                      ' CancelPlaysNothingAndStartPlaysTheNumberShown relies on.
                      If boards > 0 Then Slide(autoPlay.AutoPlaySpeedSlider, boards)
                      Click(autoPlay.AutoStartButton)
                  End Sub)
    End Sub

    Private Shared Function EndingTitle() As String
        ' Credits of 4,988 give a net of -12 and the title "AutoPlay Loss: 12 Credits".
        Dim net = dCredits - 5000
        If net > 0 Then Return "AutoPlay Win: " & Format(net, "#,##0") & " Credits"
        If net < 0 Then Return "AutoPlay Loss: " & Format(-net, "#,##0") & " Credits"
        Return "AutoPlay Broke Even"
    End Function

    <Fact>
    Public Sub AutoPlayNeedsABetAndTwoSpots()
        Dim board = NewBoard()
        Assert.Equal("You Must Place A Bet First", Message(Sub() Click(board.AutoPlayButton)))
        Click(board.BetOneButton)
        Click(Cell(board, 1))
        ' A single marked spot is refused, since play needs more than one.
        Assert.Equal("You Must Mark Spots First", Message(Sub() Click(board.AutoPlayButton)))
        Assert.Equal(0, dTotalCardsDealt)
    End Sub

    <Fact>
    Public Sub StartPlaysTheBoardsTheSliderSetsAndTheTitleTellsTheResult()
        Dim board = BoardWithSpots(3, 40)
        Dim shown As String() = Nothing
        AutoPlay(board, 3, Sub(dialog) shown = {dialog.AutoCreditsLabel.Text, dialog.AutoBetLabel.Text, dialog.AutoPlayNumberLabel.Text})
        Assert.Equal({"5,000", "1", "2,500"}, shown)
        Assert.Equal(3, dTotalCardsDealt)
        ' RunGame adds each wager to dTotalCreditsLost, so three boards at a bet of 1 give 3.
        Assert.Equal(3, dTotalCreditsLost)
        Assert.Equal(dCredits - 5000, dTotalAutoCreditsWon - dTotalAutoCreditsLost)
        Assert.Equal(EndingTitle(), board.Text)
        Assert.True(board.Start_Button.Enabled)
        Assert.Equal("Play Max Coins", board.CenterStatusLabel.Text)
    End Sub

    <Fact>
    Public Sub CancelPlaysNothingAndStartPlaysTheNumberShown()
        Dim board = BoardWithSpots(3, 40)
        WithModal(Sub() Click(board.AutoPlayButton), Sub(dialog) Click(CType(dialog, frmAutoPlay).AutoCancelButton))
        Assert.Equal(0, dTotalCardsDealt)
        Assert.Equal(5000, dCredits)

        dCredits = 4
        Dim shown As String = Nothing
        AutoPlay(board, 0, Sub(dialog) shown = dialog.AutoPlayNumberLabel.Text)
        ' The default count follows the credits: 4 credits show 2 boards and 1 credit shows 1,
        ' while dTotalCardsDealt keeps adding across runs.
        Assert.Equal("2", shown)
        Assert.Equal(2, dTotalCardsDealt)

        dCredits = 1
        AutoPlay(board, 0, Sub(dialog) shown = dialog.AutoPlayNumberLabel.Text)
        Assert.Equal("1", shown)
        Assert.Equal(3, dTotalCardsDealt)
    End Sub

    <Fact>
    Public Sub FastModeKnobTurnsFastModeOnAndOffAndARunInItDoesNotPause()
        Dim board = BoardWithSpots(3, 40)
        ' The slider is inverted, so 305 gives a 200 millisecond delay.
        Slide(board.SpeedControl, 305)
        Dim clock = Stopwatch.StartNew()
        AutoPlay(board, 5, Sub(dialog)
                               Click(dialog.FastModeKnob)
                               Assert.True(bFastMode)
                               Click(dialog.FastModeKnob)
                               Assert.False(bFastMode)
                               Click(dialog.FastModeKnob)
                           End Sub)
        Assert.Equal(5, dTotalCardsDealt)
        ' Twenty draws at 200 ms over five boards would take 20000 ms, so the run must finish
        ' within 5000 ms. The third knob click leaves fast mode on.
        Assert.InRange(clock.ElapsedMilliseconds, 0, 5 * 20 * 200 \ 4)
    End Sub

    <Fact>
    Public Sub DuringARunTheSoundsFollowTheSoundKnob()
        Dim board = BoardWithSpots(3, 40)
        Dim sounds = SoundsOf(Sub() AutoPlay(board, 2, Sub(dialog) Click(dialog.SoundKnob)))
        Assert.True(bTempSoundEnabled)
        ' Two boards of twenty draws give 40 hit or draw sounds. Money sounds depend on wins, so
        ' they are not counted.
        Assert.Equal(40, sounds.Count(Function(sound) sound <> "Data\money_sound.dat"))

        bSoundEnabled = True
        sounds = SoundsOf(Sub() AutoPlay(board, 2, Sub(dialog) Click(dialog.SoundKnob)))
        Assert.False(bTempSoundEnabled)
        Assert.Empty(sounds)
    End Sub

    <Fact>
    Public Sub EscapeStopsARunAfterTheCurrentBoard()
        Dim board = BoardWithSpots(3, 40)
        Dim timer As New Timer With {.Interval = 20}
        AddHandler timer.Tick, Sub()
                                   If dTotalAutoDealt < 2 Then Return
                                   timer.Stop()
                                   Key(board, Keys.Escape)
                               End Sub
        AutoPlay(board, 1000, Sub(dialog) timer.Start())
        timer.Dispose()
        ' The run stops after the board in progress, so 2 or 3 of the 1000 boards are dealt.
        Assert.InRange(dTotalCardsDealt, 2, 3)
        Assert.Equal(EndingTitle(), board.Text)
    End Sub

End Class
