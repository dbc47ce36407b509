''' <summary>
''' Plays boards through the controls and checks bets, marks, the draw, payouts, speed, keys and
''' sounds against labels and shared state. Tests begin from NewBoard or BoardWithSpots, so credits
''' start at 5,000 and BoardWithSpots leaves a one-coin bet at the fastest draw.
''' </summary>
Public Class PlayTests
    Inherits BoardTest

    <Fact>
    Public Sub BetOneRaisesTheBetToFourAndLightsTheBoard()
        Dim board = NewBoard()
        ' With no bet the cells are dim, so Click would fail on them.
        Assert.False(Cell(board, 0).Enabled)
        For bet = 1 To 4
            Click(board.BetOneButton)
            Assert.Equal(CStr(bet), board.AmountBetLabel.Text)
            Assert.True(Cell(board, 0).Enabled)
        Next
        Assert.Equal(4, iAmountBet)
        ' Four is as far as Bet One goes without the cheat keys.
        Assert.False(board.BetOneButton.Enabled)
        Assert.Equal("Mark 2-10 Spots", board.LowerDisplay.Text)
    End Sub

    <Fact>
    Public Sub ClickingANumberMarksAndUnmarksItUpToTenSpots()
        Dim board = BoardWithSpots(5)
        ' Assert.Same checks the board's own check image object, not a lookalike.
        Assert.Same(board.objCheck, Cell(board, 5).Image)
        Assert.Equal("1", board.SpotsMarkedLabel.Text)
        Assert.False(board.Start_Button.Enabled)

        Click(Cell(board, 5))
        Assert.False(board.bSpotMarked(5))
        Assert.Null(Cell(board, 5).Image)
        Assert.Equal("0", board.SpotsMarkedLabel.Text)

        ' Ten spots reach the limit: Start lights up and an eleventh is refused with a message.
        For spot = 10 To 19
            Click(Cell(board, spot))
        Next
        Assert.True(board.Start_Button.Enabled)
        Assert.Equal("Max 10 Spots", Message(Sub() Click(Cell(board, 20))))
        Assert.False(board.bSpotMarked(20))
        Assert.Equal("10", board.SpotsMarkedLabel.Text)
    End Sub

    <Fact>
    Public Sub EraseUnmarksEverySpot()
        Dim board = BoardWithSpots(1, 2, 3)
        Click(board.EraseButton)
        Assert.Equal(0, board.iTotalMarked)
        Assert.DoesNotContain(True, board.bSpotMarked)
        Assert.All(board.NumberBox, Sub(box) Assert.Null(box.Image))
        Assert.False(board.Start_Button.Enabled)
    End Sub

    <Fact>
    Public Sub StartChargesTheBetDrawsTwentyNumbersAndPaysByThePayTable()
        Dim board = BoardWithSpots(3, 40)
        Click(board.Start_Button)

        ' Only the first 20 entries of iDrawNumbers are the drawn balls.
        Dim drawn = iDrawNumbers.Take(20).ToArray()
        Assert.Equal(20, drawn.Distinct().Count())
        Dim marked = {3, 40}
        For spot = 0 To 79
            ' A drawn marked spot shows objHitCheck, a drawn unmarked one its BoxHolder image, a
            ' marked miss objCheck, and any other no image.
            Dim image = If(drawn.Contains(spot), If(marked.Contains(spot), board.objHitCheck, board.BoxHolder(spot)), If(marked.Contains(spot), board.objCheck, Nothing))
            Assert.Same(image, Cell(board, spot).Image)
        Next
        Dim hits = drawn.Intersect(marked).Count()
        ' Two spots at one coin: two hits pay 12, fewer pay nothing, so both hitting gives 5000 -
        ' 1 + 12 = 5011.
        Dim paid = If(hits = 2, 12, 0)
        Assert.Equal(5000 - 1 + paid, dCredits)
        Assert.Equal(Format(dCredits, "#,##0"), board.CreditsLabel.Text)
        Assert.Equal(If(hits = 2, "Winner Paid 12", ""), board.LowerDisplay.Text)
        ' Won over lost: 12 / 1 = 1200%.
        Assert.Equal(If(hits = 2, "Overall Keno Return: 1200.00%", ""), board.KenoReturnLabel.Text)
        Assert.Equal("Total Boards Played: 1", board.CardsDealtLabel.Text)
    End Sub

    ''' <summary>A fair shuffle leaves ball 79 - k at place k in about two draws of three; one that never swaps a ball with itself, in none.</summary>
    <Fact>
    Public Sub TheDrawCanLeaveABallInItsPlace()
        Dim inPlace = 0
        For draw = 1 To 30
            Threading.Thread.Sleep(10)    ' each draw reseeds from the clock
            GenerateNumbers()
            ' A draw counts when any place k holds ball 79 - k; one such draw in 30 is enough.
            If Enumerable.Range(0, 80).Any(Function(k) iDrawNumbers(k) = 79 - k) Then inPlace += 1
        Next
        Assert.NotEqual(0, inPlace)
    End Sub

    <Fact>
    Public Sub ABoardPaysTheBetTimesThePayTableEntryFromTwoHits()
        Dim board = NewBoard()
        bFastMode = True
        iAmountBet = 3
        board.iTotalMarked = 5
        board.iSpotsHit = 5
        Raise(board, "PayMe")
        ' Five of five at three coins: 3 * 800 = 2,400.
        Assert.Equal(5000 + 3 * 800, dCredits)
        Assert.Equal("Winner Paid 2,400", board.LowerDisplay.Text)

        board.iTotalMarked = 10
        board.iSpotsHit = 3
        Raise(board, "PayMe")
        Assert.Equal(7400, dCredits)
        Assert.Equal("No Luck Today", board.LowerDisplay.Text)

        ' Below two hits PayMe must leave credits and the display alone, so the display is blanked
        ' first to show that.
        board.iSpotsHit = 1
        board.LowerDisplay.Text = ""
        Raise(board, "PayMe")
        Assert.Equal(7400, dCredits)
        Assert.Equal("", board.LowerDisplay.Text)
    End Sub

    <Fact>
    Public Sub PlayMaxBetsFourAndStartsTheBoard()
        Dim board = BoardWithSpots(7, 8)
        Click(board.PlayMaxButton)
        Assert.Equal("4", board.AmountBetLabel.Text)
        Assert.Equal(4, dTotalCreditsLost)
        Assert.Equal(1, dTotalCardsDealt)
    End Sub

    <Fact>
    Public Sub TheSpeedSliderSetsThePauseBetweenDrawnNumbers()
        Dim board = BoardWithSpots(7, 8)
        Slide(board.SpeedControl, 455)
        Assert.Equal(50, lGameSpeed)
        Dim clock = Stopwatch.StartNew()
        Click(board.Start_Button)
        ' Twenty balls at 50 ms each take about 1,000 ms; 20 ms of slack below, 3 s above for the
        ' rest of the board.
        Assert.InRange(clock.ElapsedMilliseconds, 20 * 50 - 20, 20 * 50 + 3000)
    End Sub

    <Fact>
    Public Sub SpaceFromTheKeyboardPaysTheWholeWinAtOnceAndStartsNoBoard()
        Dim board = BoardWithSpots(7, 8)
        For bet = 2 To 4
            Click(board.BetOneButton)
        Next
        ' Every number is drawn, so both spots hit and 4 * 12 credits are counted 100 ms apart.
        board.iDrawAmount = 79
        ' The space arrives 700 ms into Start, before counting 48 credits 100 ms apart could
        ' finish.
        Dim timer As New Timer With {.Interval = 700}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   SendKeys.SendWait(" ")
                               End Sub
        timer.Start()
        Dim clock = Stopwatch.StartNew()
        Click(board.Start_Button)
        Assert.Equal("Total Boards Played: 1", board.CardsDealtLabel.Text)
        Assert.Equal(5000 - 4 + 48, dCredits)
        ' Counting 48 credits 100 ms apart would take about 4.8 s, so under 3 s shows the space
        ' paid the rest at once.
        Assert.InRange(clock.ElapsedMilliseconds, 0, 3000)

        ' A space after the board ends must not start another.
        SendKeys.SendWait(" ")
        Assert.Equal("Total Boards Played: 1", board.CardsDealtLabel.Text)
    End Sub

    <Fact>
    Public Sub ClickingTheLowerDisplayClearsTheBoard()
        Dim board = BoardWithSpots(7, 8)
        Click(board.Start_Button)
        Click(board.LowerDisplay)
        Assert.All(board.NumberBox, Sub(box) Assert.Null(box.Image))
    End Sub

    <Fact>
    Public Sub SoundOnPlaysEachDrawHitAndCreditAndSoundOffNone()
        Dim board = BoardWithSpots(7, 8)
        ' Sound is off on a new process's state, so a whole board plays nothing.
        Assert.Empty(SoundsOf(Sub() Click(board.Start_Button)))

        bSoundEnabled = True
        Click(board.BetOneButton)
        Dim sounds = SoundsOf(Sub() Click(board.Start_Button))
        ' Each drawn ball plays either the hit or the draw sound, so the two counts add to 20.
        Dim hits = iDrawNumbers.Take(20).Count(Function(n) n = 7 OrElse n = 8)
        Assert.Equal(hits, sounds.Count(Function(s) s = "Data\hit_sound.dat"))
        Assert.Equal(20 - hits, sounds.Count(Function(s) s = "Data\draw_sound.dat"))

        board.iSpotsHit = 2
        Assert.Equal(Enumerable.Repeat("Data\money_sound.dat", 12), SoundsOf(Sub() Raise(board, "PayMe")))
    End Sub

End Class
