' Runs one form's keno game. Startup goes frmMainBoard_Load, then InitiateValues, which loads the
' pay table and saved state and then lays out the board through SetControlProperties and
' PopulateControls. A round goes through RunGame: it dims the board and buttons, charges the bet,
' reveals twenty drawn numbers one at a time with ShowWin highlighting paying counts, then hands
' off to PayMe and relights buttons through EnableLowerButtons. The NumberBox, BoxHolder,
' bSpotMarked and iTotalSpotsHit arrays all share one zero-based spot index from 0 to 79, and
' iDrawNumbers supplies values in that same index space.
Partial Public Class frmMainBoard
    Inherits System.Windows.Forms.Form


    Private Sub PopulateControls()
        '   Build the static array of checkmark controls
        '   which display to the visaul user he's choice of
        '   numbers to playe

        Dim CurrentHeight As Integer
        ' CurrentHeight never holds a height here. It keeps the starting left edge of 91 so each
        ' row can restart there, and at the end it is reused as the counter for the cursor loop.
        Dim CurrentLeft As Integer
        Dim HorzPlus As Integer
        Dim VertPlus As Integer
        Dim y As Integer


        '   First set the array box to the
        '   proper graphic control

        NumberBox(0) = NumberBox0
        ' Index 21 is filled out of sequence further down, but every index from 0 to 79 ends up
        ' with its control, and that index is the same one used by BoxHolder and bSpotMarked.
        NumberBox(1) = NumberBox1
        NumberBox(2) = NumberBox2
        NumberBox(3) = NumberBox3
        NumberBox(4) = NumberBox4
        NumberBox(5) = NumberBox5
        NumberBox(6) = NumberBox6
        NumberBox(7) = NumberBox7
        NumberBox(8) = NumberBox8
        NumberBox(9) = NumberBox9
        NumberBox(10) = NumberBox10
        NumberBox(11) = NumberBox11
        NumberBox(12) = NumberBox12
        NumberBox(13) = NumberBox13
        NumberBox(14) = NumberBox14
        NumberBox(15) = NumberBox15
        NumberBox(16) = NumberBox16
        NumberBox(17) = NumberBox17
        NumberBox(18) = NumberBox18
        NumberBox(19) = NumberBox19
        NumberBox(20) = NumberBox20
        NumberBox(22) = NumberBox22
        NumberBox(23) = NumberBox23
        NumberBox(24) = NumberBox24
        NumberBox(25) = NumberBox25
        NumberBox(26) = NumberBox26
        NumberBox(27) = NumberBox27
        NumberBox(28) = NumberBox28
        NumberBox(29) = NumberBox29
        NumberBox(21) = NumberBox21
        NumberBox(30) = NumberBox30
        NumberBox(31) = NumberBox31
        NumberBox(32) = NumberBox32
        NumberBox(33) = NumberBox33
        NumberBox(34) = NumberBox34
        NumberBox(35) = NumberBox35
        NumberBox(36) = NumberBox36
        NumberBox(37) = NumberBox37
        NumberBox(38) = NumberBox38
        NumberBox(39) = NumberBox39
        NumberBox(40) = NumberBox40
        NumberBox(41) = NumberBox41
        NumberBox(42) = NumberBox42
        NumberBox(43) = NumberBox43
        NumberBox(44) = NumberBox44
        NumberBox(45) = NumberBox45
        NumberBox(46) = NumberBox46
        NumberBox(47) = NumberBox47
        NumberBox(48) = NumberBox48
        NumberBox(49) = NumberBox49
        NumberBox(50) = NumberBox50
        NumberBox(51) = NumberBox51
        NumberBox(52) = NumberBox52
        NumberBox(53) = NumberBox53
        NumberBox(54) = NumberBox54
        NumberBox(55) = NumberBox55
        NumberBox(56) = NumberBox56
        NumberBox(57) = NumberBox57
        NumberBox(58) = NumberBox58
        NumberBox(59) = NumberBox59
        NumberBox(60) = NumberBox60
        NumberBox(61) = NumberBox61
        NumberBox(62) = NumberBox62
        NumberBox(63) = NumberBox63
        NumberBox(64) = NumberBox64
        NumberBox(65) = NumberBox65
        NumberBox(66) = NumberBox66
        NumberBox(67) = NumberBox67
        NumberBox(68) = NumberBox68
        NumberBox(69) = NumberBox69
        NumberBox(70) = NumberBox70
        NumberBox(71) = NumberBox71
        NumberBox(72) = NumberBox72
        NumberBox(73) = NumberBox73
        NumberBox(74) = NumberBox74
        NumberBox(75) = NumberBox75
        NumberBox(76) = NumberBox76
        NumberBox(77) = NumberBox77
        NumberBox(78) = NumberBox78
        NumberBox(79) = NumberBox79

        '   set appropiate height and left values

        HorzPlus = 46
        ' Each column is 46 pixels to the right of the last, and each box is 42 wide, which leaves
        ' a 4-pixel gap. Ten columns therefore run from left 91 to 91 + 9 * 46 = 505.
        VertPlus = 1

        CurrentLeft = 91
        CurrentHeight = CurrentLeft

        For y = 0 To 9
            ' CInt uses banker's rounding, so 85.5 + 1 = 86.5 becomes a top of 86. The other
            ' half-step rows come out at 158, 276 and 350.
            NumberBox(y).SetBounds(CurrentLeft, CInt(85.5 + VertPlus), 42, 28)
            CurrentLeft = CurrentLeft + HorzPlus
        Next

        CurrentLeft = CurrentHeight
        For y = 10 To 19
            NumberBox(y).SetBounds(CurrentLeft, 121 + VertPlus, 42, 28)
            CurrentLeft = CurrentLeft + HorzPlus
        Next

        CurrentLeft = CurrentHeight
        For y = 20 To 29
            NumberBox(y).SetBounds(CurrentLeft, CInt(156.5 + VertPlus), 42, 28)
            CurrentLeft = CurrentLeft + HorzPlus
        Next

        CurrentLeft = CurrentHeight
        For y = 30 To 39
            NumberBox(y).SetBounds(CurrentLeft, 192 + VertPlus, 42, 28)
            CurrentLeft = CurrentLeft + HorzPlus
        Next

        CurrentLeft = CurrentHeight
        For y = 40 To 49
            ' Row tops step by about 36 pixels, but here they jump from 193 to 239. The larger gap
            ' visually splits the board into an upper and a lower block of 40 spots.
            NumberBox(y).SetBounds(CurrentLeft, 238 + VertPlus, 42, 28)
            CurrentLeft = CurrentLeft + HorzPlus
        Next

        CurrentLeft = CurrentHeight
        For y = 50 To 59
            NumberBox(y).SetBounds(CurrentLeft, CInt(275.5 + VertPlus), 42, 28)
            CurrentLeft = CurrentLeft + HorzPlus
        Next

        CurrentLeft = CurrentHeight
        For y = 60 To 69
            NumberBox(y).SetBounds(CurrentLeft, 312 + VertPlus, 42, 28)
            CurrentLeft = CurrentLeft + HorzPlus
        Next

        CurrentLeft = CurrentHeight
        For y = 70 To 79
            NumberBox(y).SetBounds(CurrentLeft, CInt(348.5 + VertPlus), 42, 28)
            CurrentLeft = CurrentLeft + HorzPlus
        Next

        CurrentLeft = CurrentHeight

        '   Images of the drawn numbers

        BoxHolder(0) = My.Resources.C1
        ' BoxHolder(i) holds resource C(i+1), so a drawn spot index i shows the image numbered one
        ' higher, for example index 0 shows C1.
        BoxHolder(1) = My.Resources.C2
        BoxHolder(2) = My.Resources.C3
        BoxHolder(3) = My.Resources.C4
        BoxHolder(4) = My.Resources.C5
        BoxHolder(5) = My.Resources.C6
        BoxHolder(6) = My.Resources.C7
        BoxHolder(7) = My.Resources.C8
        BoxHolder(8) = My.Resources.C9
        BoxHolder(9) = My.Resources.C10
        BoxHolder(10) = My.Resources.C11
        BoxHolder(11) = My.Resources.C12
        BoxHolder(12) = My.Resources.C13
        BoxHolder(13) = My.Resources.C14
        BoxHolder(14) = My.Resources.C15
        BoxHolder(15) = My.Resources.C16
        BoxHolder(16) = My.Resources.C17
        BoxHolder(17) = My.Resources.C18
        BoxHolder(18) = My.Resources.C19
        BoxHolder(19) = My.Resources.C20
        BoxHolder(20) = My.Resources.C21
        BoxHolder(21) = My.Resources.C22
        BoxHolder(22) = My.Resources.C23
        BoxHolder(23) = My.Resources.C24
        BoxHolder(24) = My.Resources.C25
        BoxHolder(25) = My.Resources.C26
        BoxHolder(26) = My.Resources.C27
        BoxHolder(27) = My.Resources.C28
        BoxHolder(28) = My.Resources.C29
        BoxHolder(29) = My.Resources.C30
        BoxHolder(30) = My.Resources.C31
        BoxHolder(31) = My.Resources.C32
        BoxHolder(32) = My.Resources.C33
        BoxHolder(33) = My.Resources.C34
        BoxHolder(34) = My.Resources.C35
        BoxHolder(35) = My.Resources.C36
        BoxHolder(36) = My.Resources.C37
        BoxHolder(37) = My.Resources.C38
        BoxHolder(38) = My.Resources.C39
        BoxHolder(39) = My.Resources.C40
        BoxHolder(40) = My.Resources.C41
        BoxHolder(41) = My.Resources.C42
        BoxHolder(42) = My.Resources.C43
        BoxHolder(43) = My.Resources.C44
        BoxHolder(44) = My.Resources.C45
        BoxHolder(45) = My.Resources.C46
        BoxHolder(46) = My.Resources.C47
        BoxHolder(47) = My.Resources.C48
        BoxHolder(48) = My.Resources.C49
        BoxHolder(49) = My.Resources.C50
        BoxHolder(50) = My.Resources.C51
        BoxHolder(51) = My.Resources.C52
        BoxHolder(52) = My.Resources.C53
        BoxHolder(53) = My.Resources.C54
        BoxHolder(54) = My.Resources.C55
        BoxHolder(55) = My.Resources.C56
        BoxHolder(56) = My.Resources.C57
        BoxHolder(57) = My.Resources.C58
        BoxHolder(58) = My.Resources.C59
        BoxHolder(59) = My.Resources.C60
        BoxHolder(60) = My.Resources.C61
        BoxHolder(61) = My.Resources.C62
        BoxHolder(62) = My.Resources.C63
        BoxHolder(63) = My.Resources.C64
        BoxHolder(64) = My.Resources.C65
        BoxHolder(65) = My.Resources.C66
        BoxHolder(66) = My.Resources.C67
        BoxHolder(67) = My.Resources.C68
        BoxHolder(68) = My.Resources.C69
        BoxHolder(69) = My.Resources.C70
        BoxHolder(70) = My.Resources.C71
        BoxHolder(71) = My.Resources.C72
        BoxHolder(72) = My.Resources.C73
        BoxHolder(73) = My.Resources.C74
        BoxHolder(74) = My.Resources.C75
        BoxHolder(75) = My.Resources.C76
        BoxHolder(76) = My.Resources.C77
        BoxHolder(77) = My.Resources.C78
        BoxHolder(78) = My.Resources.C79
        BoxHolder(79) = My.Resources.C80

        ' These three shared images are assigned to boxes by reference elsewhere. objCheck marks a
        ' chosen spot and objHitCheck marks a chosen spot that was drawn.
        objCheck = My.Resources.CHECK
        objHitCheck = My.Resources.Hit
        objJackPotImage = My.Resources.JACKPOT

        ' CurrentHeight is free to reuse here because the row layout above no longer needs the
        ' saved left edge.
        For CurrentHeight = 0 To 79
            NumberBox(CurrentHeight).Cursor = Cursors.Hand
        Next
    End Sub
    Private Sub InitiateValues()
        '   Initiate all the important values used
        '   to run and system[ay this game this game
        '   with must attention

        ' dPay(Marked - 1, Hits - 1) is the multiplier applied to the amount bet. For example, 5
        ' marked with 5 hits at a bet of 3 gives 3 * 800 = 2400. Row 0, for one spot marked, is
        ' all zero.
        dPay(0, 0) = 0
        dPay(0, 1) = 0
        dPay(0, 2) = 0
        dPay(0, 3) = 0
        dPay(0, 4) = 0
        dPay(0, 5) = 0
        dPay(0, 6) = 0
        dPay(0, 7) = 0
        dPay(0, 8) = 0
        dPay(0, 9) = 0

        dPay(1, 0) = 0
        ' Two marked pays only when both hit, at 12 times the bet.
        dPay(1, 1) = 12
        dPay(1, 2) = 0
        dPay(1, 3) = 0
        dPay(1, 4) = 0
        dPay(1, 5) = 0
        dPay(1, 6) = 0
        dPay(1, 7) = 0
        dPay(1, 8) = 0
        dPay(1, 9) = 0

        dPay(2, 0) = 0
        dPay(2, 1) = 2
        dPay(2, 2) = 43
        dPay(2, 3) = 0
        dPay(2, 4) = 0
        dPay(2, 5) = 0
        dPay(2, 6) = 0
        dPay(2, 7) = 0
        dPay(2, 8) = 0
        dPay(2, 9) = 0

        dPay(3, 0) = 0
        dPay(3, 1) = 2
        dPay(3, 2) = 3
        dPay(3, 3) = 100
        dPay(3, 4) = 0
        dPay(3, 5) = 0
        dPay(3, 6) = 0
        dPay(3, 7) = 0
        dPay(3, 8) = 0
        dPay(3, 9) = 0

        dPay(4, 0) = 0
        ' The lowest paying hit count rises with the number marked. With 2 to 4 marked it is 2
        ' hits, with 5 to 7 it is 3, with 8 or 9 it is 4, and with 10 marked it is 5. Any entry
        ' with more hits than marks stays zero.
        dPay(4, 1) = 0
        dPay(4, 2) = 3
        dPay(4, 3) = 12
        dPay(4, 4) = 800
        dPay(4, 5) = 0
        dPay(4, 6) = 0
        dPay(4, 7) = 0
        dPay(4, 8) = 0
        dPay(4, 9) = 0

        dPay(5, 0) = 0
        dPay(5, 1) = 0
        dPay(5, 2) = 3
        dPay(5, 3) = 4
        dPay(5, 4) = 95
        dPay(5, 5) = 1500
        dPay(5, 6) = 0
        dPay(5, 7) = 0
        dPay(5, 8) = 0
        dPay(5, 9) = 0

        dPay(6, 0) = 0
        dPay(6, 1) = 0
        dPay(6, 2) = 1
        dPay(6, 3) = 2
        dPay(6, 4) = 25
        dPay(6, 5) = 349
        dPay(6, 6) = 7560
        dPay(6, 7) = 0
        dPay(6, 8) = 0
        dPay(6, 9) = 0

        dPay(7, 0) = 0
        dPay(7, 1) = 0
        dPay(7, 2) = 0
        dPay(7, 3) = 1
        dPay(7, 4) = 12
        dPay(7, 5) = 112
        dPay(7, 6) = 1500
        dPay(7, 7) = 8000
        dPay(7, 8) = 0
        dPay(7, 9) = 0

        dPay(8, 0) = 0
        dPay(8, 1) = 0
        dPay(8, 2) = 0
        dPay(8, 3) = 1
        dPay(8, 4) = 6
        dPay(8, 5) = 54
        dPay(8, 6) = 349
        dPay(8, 7) = 4700
        dPay(8, 8) = 9000
        dPay(8, 9) = 0

        dPay(9, 0) = 0
        ' Row 9 is the ten-marked row. Its top entry pays 10000 times the bet for ten hits, and
        ' ShowWin clamps both counts to 10 so it never indexes past this row.
        dPay(9, 1) = 0
        dPay(9, 2) = 0
        dPay(9, 3) = 0
        dPay(9, 4) = 5
        dPay(9, 5) = 28
        dPay(9, 6) = 140
        dPay(9, 7) = 1000
        dPay(9, 8) = 4700
        dPay(9, 9) = 10000

        ' These are defaults for a fresh game. ReadFile runs next and may overwrite them, and
        ' whether it leaves bNewGame True decides which branch below applies.
        dCredits = 5000
        bNewGame = False
        ' Used as the inclusive upper bound of the draw loop in RunGame, so 0 To 19 reveals 20
        ' numbers.
        iDrawAmount = 19
        ' Caps Bet One in EnableLowerButtons. Credits must exceed this value for Play Max to
        ' light.
        iMaxBet = 4
        iMaxMarked = 9
        iAmountBet = 0

        Call ReadFile()
        If bNewGame = False Then
            lGameSpeed = 200
            ' The slider stores 505 minus the delay, so the default delay of 200 ms shows as 305,
            ' and a higher slider value means a shorter pause between draws.
            SpeedControl.Value = 505 - lGameSpeed
            dCredits = 5000
            CenterStatusLabel.Text = "Click Bet One to Mark Cards!"
            CreditsLabel.Text = Format(dCredits, "###,###,###,###,##0")
            AmountBetLabel.Text = iAmountBet
            SpotsHitLabel.Text = ""
        Else
            CenterStatusLabel.Text = "Play Max Coins"
            LowerDisplay.Text = ""
            SpotsHitLabel.Text = ""
            SpotsMarkedLabel.Text = ""
            CreditsLabel.Text = Format(dCredits, "###,###,###,###,##0")
            AmountBetLabel.Text = iAmountBet
            ' For a restored game, credits and speed are kept as ReadFile left them rather than
            ' reset to 5000 and 200.
            SpeedControl.Value = 505 - lGameSpeed
        End If
        LowerDisplay.Text = "Vegas Video Keno"

        Dim dRatio As Double
        dRatio = ReturnPercentage()
        ' The return label is only written once there is history on both sides. Otherwise
        ' ReturnPercentage gives 0 and the label keeps its designer text.
        If dRatio > 0 Then KenoReturnLabel.Text = "Overall Keno Return: " & Format(dRatio, "##.#0%")
        CardsDealtLabel.Text = "Total Boards Played: " & Format(dTotalCardsDealt, "###,###,###,##0")

        ' PopulateControls must run before DisableBoard and ResetToPlay, since both index
        ' NumberBox. DisableLowerButtons must precede EnableLowerButtons because the latter never
        ' dims Play Max or Erase itself.
        Call SetControlProperties()
        Call PopulateControls()
        Call DisableBoard()
        Call DisableLowerButtons()
        Call EnableLowerButtons()

        Call ResetToPlay()
    End Sub
    Private Sub ResetToPlay()

        ' Reset all non-marked values to base
        ' with no value in place

        Dim y As Integer

        ' Clears per-round state only. bSpotMarked and iTotalMarked survive, so the player's picks
        ' carry over into the next game.
        iKeysPressed = 0

        SpotsHitLabel.Text = ""

        SpotsHitLabel.ForeColor = Color.White
        ' Restores the normal look after ShowWin has enlarged the label and turned it green during
        ' a win.
        SpotsHitLabel.Font = New Font("Microsoft Sans Serif", 20.25!)

        If bAutoPlayMode = False And bNewGame = True Then CenterStatusLabel.Text = "Play Max Coins"
        LowerDisplay.Text = ""

        iSpotsHit = 0

        ' Repainting every box removes last round's drawn-number images and hit checks. Only the
        ' plain check on marked spots remains.
        For y = 0 To 79
            If bSpotMarked(y) = True Then
                NumberBox(y).Image = objCheck
            Else
                NumberBox(y).Image = Nothing
            End If
        Next

        SpotsMarkedLabel.Text = iTotalMarked

    End Sub
    Private Function DisableBoard()

        ' Disable all the Numeric Grid Board

        Dim y As Integer

        ' Locks the whole grid so spots cannot be marked or erased while a draw is running.
        For y = 0 To 79
            NumberBox(y).Enabled = False
        Next

    End Function
    Private Function EnableBoard()

        ' Enable all the Numeric Grid Board

        Dim y As Integer

        For y = 0 To 79
            ' Each box follows the form's own Enabled state rather than being forced on, so a
            ' disabled form leaves the grid disabled too.
            NumberBox(y).Enabled = Me.Enabled
        Next

    End Function
    Private Sub frmMainBoard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Get the system ready

        mobjDevice = New Microsoft.DirectX.DirectSound.Device
        ' The DirectSound device needs a window to bind to, so it is created here after the form
        ' exists and before any game state is set up.
        mobjDevice.SetCooperativeLevel(Me, Microsoft.DirectX.DirectSound.CooperativeLevel.Normal)

        Call InitiateValues()

    End Sub
    Private Function ReturnPercentage() As Double

        ' Both guards stop a zero or near-zero history from producing a meaningless ratio or a
        ' division by zero. For example, 950 won against 1000 lost returns 0.95, which is shown as
        ' a percentage.
        If dTotalCreditsLost < 1 Then Return 0
        If dTotalCreditsWon < 1 Then Return 0
        Return dTotalCreditsWon / dTotalCreditsLost

    End Function
    Private Function DisableLowerButtons()

        ' disable the lower screen button options

        PicBoxControl1.Focus()    ' the board takes the keys, so Space can't click a dimmed button
        ' Every button gets a dimmed image to match its state. The exception is Change, which gets
        ' its normal up image even while disabled.
        BetOneButton.Enabled = False
        BetOneButton.Image = My.Resources.betone_dim
        Start_Button.Enabled = False
        Start_Button.Image = My.Resources.start_dim
        PlayMaxButton.Enabled = False
        PlayMaxButton.Image = My.Resources.play4_dim
        ChangeButton.Enabled = False
        ChangeButton.Image = My.Resources.change_button_up
        EraseButton.Enabled = False
        EraseButton.Image = My.Resources.erase_dim

    End Function
    Private Function EnableLowerButtons()

        ' Set up the correct buttons to function based
        ' upon current settings and variables

        If iTotalMarked > 1 And iAmountBet > 0 Then
            ' Start lights only with at least two spots marked and something bet. One mark with
            ' any bet leaves it dimmed, because the Else branch covers both cases.
            Start_Button.Enabled = True
            Start_Button.Image = My.Resources.start_lit
            ' With iMaxBet 4, bets of 1 to 3 keep Bet One lit and a bet of 4 dims it, unless
            ' bGameRunning relights it further down.
            If iAmountBet < iMaxBet Then
                BetOneButton.Enabled = True
                BetOneButton.Image = My.Resources.betone_lit
            Else
                BetOneButton.Enabled = False
                BetOneButton.Image = My.Resources.betone_dim
            End If

            If iTotalMarked > 1 And dCredits > iMaxBet Then
                PlayMaxButton.Image = My.Resources.play4_lit
                PlayMaxButton.Enabled = True
            End If

            EraseButton.Enabled = True
            EraseButton.Image = My.Resources.erase_lit
        Else
            Start_Button.Enabled = False
            Start_Button.Image = My.Resources.start_dim
        End If

        ' This test is independent of the bet, so Play Max lights whenever at least two spots are
        ' marked and credits exceed 4, even with nothing bet yet.
        If iTotalMarked > 1 And dCredits > iMaxBet Then
            PlayMaxButton.Image = My.Resources.play4_lit
            PlayMaxButton.Enabled = True
        End If

        ' With nothing bet, Bet One is always offered, because that is how a round begins.
        If iAmountBet < 1 Then
            BetOneButton.Enabled = True
            BetOneButton.Image = My.Resources.betone_lit
        End If

        ChangeButton.Enabled = True
        ChangeButton.Image = My.Resources.change_button_up

        ' While bGameRunning is set, Bet One is relit even at the maximum bet, overriding the
        ' dimming above.
        If bGameRunning Then
            BetOneButton.Enabled = True
            BetOneButton.Image = My.Resources.betone_lit
        End If

    End Function
    Private Sub SetControlProperties()
        ' Set the pro0grammingspesificcontrols for this
        ' program.

        Start_Button.Cursor = Cursors.Hand
        ' All lower buttons share a top of 440 and a height of 28. Left to right they run Change,
        ' Erase, Play Max, Bet One and Start.
        Start_Button.SetBounds(512, 440, 74, 28)
        BetOneButton.Cursor = Cursors.Hand
        BetOneButton.SetBounds(451, 440, 52, 28)
        EraseButton.Cursor = Cursors.Hand
        EraseButton.SetBounds(274, 440, 74, 28)
        ChangeButton.Cursor = Cursors.Hand
        ChangeButton.SetBounds(54, 440, 74, 28)
        PlayMaxButton.Cursor = Cursors.Hand
        PlayMaxButton.SetBounds(369, 440, 74, 28)

    End Sub
    Private Sub RunGame()
        ' Start up the entire routine process

        Dim dRatio As Double

        ' First the preliminary preparation behind the scenes
        ' for play

        Call DisableBoard()
        ' Disabling comes before the reset so that no click can change marks or the bet while the
        ' board is being repainted and drawn.
        Call DisableLowerButtons()
        Call ResetToPlay()

        bGameRunning = True
        bPayNow = False
        dTotalCardsDealt += 1
        ' The whole bet is counted as lost and taken from credits before any number is drawn.
        ' Winnings are added back later by PayMe, so the return ratio compares total won against
        ' total wagered.
        dTotalCreditsLost += iAmountBet
        dCredits -= iAmountBet

        CreditsLabel.Text = Format(dCredits, "###,###,###,##0")

        ' Create the amount of numbers to be displayed based upon
        ' convention house standards

        '################################################################
        ' Very important, this is where the numbers are generated	    '
        ' for the drawing of this numeric selection.	                '
        '################################################################

        Dim y As Integer
        Dim x As Integer

        ' GenerateNumbers is called 21 times before any reveal. The loop below reads
        ' iDrawNumbers(0) to iDrawNumbers(iDrawAmount), so those entries must hold spot indexes
        ' from 0 to 79 by the time it runs.
        For y = 0 To 20
            Call GenerateNumbers()
        Next

        '###############################################################
        ' Now display the drawing of numbers for the current game
        ' numbers drawn live should accumulate to help create
        ' realism in slot play, the ENTIRE reason why people play
        ' vidio games, really.
        '#################################################################

        For x = 0 To iDrawAmount
            ' A drawn index is both the spot to test in bSpotMarked and the box to repaint, so a
            ' hit shows the hit check while a miss shows that number's own image.
            If bSpotMarked(iDrawNumbers(x)) = True Then
                iSpotsHit += 1
                ' iTotalSpotsHit keeps a running count per spot across games, separate from
                ' iSpotsHit, which is reset every round in ResetToPlay.
                iTotalSpotsHit(iDrawNumbers(x)) += 1
                NumberBox(iDrawNumbers(x)).Image = objHitCheck
                If bSoundEnabled Then PlaySound("Data\hit_sound.dat")
                SpotsHitLabel.Text = iSpotsHit
            Else
                NumberBox(iDrawNumbers(x)).Image = BoxHolder(iDrawNumbers(x))
                If bSoundEnabled Then PlaySound("Data\draw_sound.dat")
            End If

            ' ShowWin runs after every reveal once two or more are hit, so the highlight appears
            ' at the first draw where the running count reaches a paying entry, not just at the
            ' end.
            If iSpotsHit > 1 Then Call ShowWin(iSpotsHit, iTotalMarked)
            ' The pause uses the speed setting, 200 ms by default, so a full draw of 20 numbers
            ' takes about 4 seconds at that speed.
            Call Delay(lGameSpeed)    ' hard pause of select milliseconds
        Next

        Call PayMe()
        '	"Payme" Calculates newly won values for credits
        ' If any

        Call EnableLowerButtons()
        '	"EnableLowerButtons" Re-enables certain buttons for play based upon
        '   the outcome of winnings.

        dRatio = ReturnPercentage()
        ' Statistics are refreshed after PayMe so that the ratio includes this round's winnings as
        ' well as its bet.
        If dRatio > 0 Then KenoReturnLabel.Text = "Overall Keno Return: " & Format(dRatio, "##.#0%")
        CardsDealtLabel.Text = "Total Boards Played: " & Format(dTotalCardsDealt, "###,###,###,##0")

    End Sub
    Private Function ShowWin(ByVal Hits As Integer, ByVal Marked As Integer)

        ' Clamping keeps the lookup within the 10 by 10 dPay table. RunGame only calls here with
        ' at least two hits, so Hits - 1 is never below 1.
        If Hits > 10 Then Hits = 10
        If Marked > 10 Then Marked = 10

        ' This only highlights the hit label and does not pay. For example, 4 marked with 2 hits
        ' at a bet of 1 gives 1 * dPay(3, 1) = 2, which turns the label green, while any count at
        ' a bet of 0 gives 0 and leaves it white.
        If iAmountBet * dPay(Marked - 1, Hits - 1) > 0 Then
            SpotsHitLabel.ForeColor = Color.Green
            SpotsHitLabel.Font = New Font("Microsoft Sans Serif", 24.25!)
        End If


    End Function
End Class
