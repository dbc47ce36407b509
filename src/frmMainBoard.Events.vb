' Handles the keno board's player input, the automatic-play loop, payouts, sound and the saving
' and loading of session state, all through fields the form shares. Number-box clicks go through
' MarkSpot, which keeps bSpotMarked, iTotalMarked and the lower buttons in step. RunAutoGame draws
' numbers, counts hits into iSpotsHit and then calls PayMe, which turns the mark and hit counts
' into credits. Writefile and ReadFile store the same fields in the same fixed binary order, so
' any change to one must be made to the other. Key presses set bPayNow and bAutoExit, which the
' payout and auto-play loops check between steps.
Imports Microsoft.DirectX.DirectSound
Imports Microsoft.DirectX.AudioVideoPlayback

Partial Public Class frmMainBoard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Pays the current card: looks up the multiplier for the marked and hit counts, multiplies it
    ''' by the bet and adds the result to credits and to the running totals. Unless fast mode is on,
    ''' it counts the payout up one credit at a time first.
    ''' </summary>
    Private Sub PayMe()
        Dim i As Double
        Dim iMarkCount As Integer

        ' Both counts are capped at 10 because dPay is indexed from 0 and the table covers at most
        ' 10 marks and 10 hits.
        iMarkCount = iTotalMarked
        If iTotalMarked > 10 Then
            iMarkCount = 10
        End If

        Dim iHits As Integer = iSpotsHit
        If iHits > 10 Then
            iHits = 10
        End If
        ' Fewer than two hits pays nothing and leaves every total and label unchanged, so the
        ' lower display keeps its previous text.
        If iSpotsHit > 1 Then
            ' Example: 4 spots marked and 3 hit read dPay(3, 2), and a bet of 2 doubles that
            ' entry.
            dWinnings = iAmountBet * dPay(iMarkCount - 1, iHits - 1)

            ' Fast mode jumps past the visual count, straight to crediting the full amount.
            If bFastMode Then GoTo quickmode

            ' This loop only animates the payout. Credits are not changed until after it, so the
            ' label shows i plus the old balance.
            For i = 1 To dWinnings
                LowerDisplay.Text = "Winner Paid " & Format(i, "###,###,##0")
                CreditsLabel.Text = Format(i + dCredits, "###,###,##0")
                ' In auto-play the auto-play sound flag decides whether the sound plays; otherwise
                ' the normal sound flag decides.
                If If(bAutoPlayMode, bTempSoundEnabled, bSoundEnabled) And bFastMode = False Then PlaySound("Data\money_sound.dat")
                If bFastMode = False Then Delay(100)
                If dWinnings > 100 And bFastMode = False Then CenterStatusLabel.Text = "Press Space Bar to bypass Visual Credit Counting."
                ' bPayNow is set by the space bar in frmMainBoard_KeyDown; leaving early still
                ' pays the full dWinnings below.
                If bPayNow Then Exit For
            Next
quickmode:
            ' The real crediting happens here whether the count finished, was skipped or was cut
            ' short.
            dCredits = dCredits + dWinnings
            dTotalCreditsWon = dTotalCreditsWon + dWinnings
            ' The auto-play total is raised in manual games too; AutoPlayButton_Click sets it to
            ' zero before each auto-play run.
            dTotalAutoCreditsWon = dTotalAutoCreditsWon + dWinnings
            CreditsLabel.Text = Format(dCredits, "###,###,##0")

            ' With two or more hits, a dPay entry of zero still gets here, and then shows the
            ' no-win message.
            If dWinnings > 0 Then
                LowerDisplay.Text = "Winner Paid " & Format(dWinnings, "###,###,##0")
            Else
                LowerDisplay.Text = "No Luck Today"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Generates a draw and reveals its first 80 entries on the board 50 units apart, using each
    ''' number's BoxHolder image.
    ''' </summary>
    Private Sub TestChecks()
        Dim i As Integer
        GenerateNumbers()

        For i = 0 To 79
            ' iDrawNumbers entries are used directly as NumberBox and BoxHolder indexes, so they
            ' must lie in 0 to 79.
            NumberBox(iDrawNumbers(i)).Image = BoxHolder(iDrawNumbers(i))
            Delay(50)
        Next
    End Sub

    Private Sub Start_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Start_Button.Click
        ' Marks the game as new before RunGame starts; PlayMaxButton_Click also comes through
        ' here.
        bNewGame = True
        Text = "Vegas Video Keno"
        RunGame()
    End Sub

    Private Sub Start_button_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Start_Button.MouseDown
        Me.Start_Button.Image = My.Resources.start_lit_down
    End Sub


    ''' <summary>
    ''' Saves the session to NKVar.dat in the user's application-data folder, replacing any earlier
    ''' file. The field order here must match ReadFile read for read.
    ''' </summary>
    Public Sub Writefile()

        Dim dTotalMarked As Double
        Dim iLoopIndex As Integer
        Dim sFilename As String

        sFilename = System.IO.Path.Combine( _
               My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData, _
               "NKVar.dat")

        Dim theFileStream As New System.IO.FileStream(sFilename, IO.FileMode.Create)
        Dim theBinaryWriter As New System.IO.BinaryWriter(theFileStream)

        ' The mark count is stored as a Double, so ReadFile reads it back with ReadDouble.
        dTotalMarked = iTotalMarked

        theBinaryWriter.Write(dTotalMarked)

        ' One Boolean per board spot, 80 in all, in index order.
        For iLoopIndex = 0 To 79
            theBinaryWriter.Write(bSpotMarked(iLoopIndex))
        Next

        theBinaryWriter.Write(bNewGame)
        theBinaryWriter.Write(bFastMode)
        theBinaryWriter.Write(bTempSoundEnabled)

        theBinaryWriter.Write(dCredits)
        theBinaryWriter.Write(dTotalCardsDealt)
        theBinaryWriter.Write(dTotalCreditsLost)
        theBinaryWriter.Write(dTotalCreditsWon)
        theBinaryWriter.Write(bSoundEnabled)
        theBinaryWriter.Write(lGameSpeed)

        ' The writer is closed before the stream it wraps.
        theBinaryWriter.Close()
        theFileStream.Close()
    End Sub

    ''' <summary>
    ''' Restores the fields saved by Writefile in the same order. If the file cannot be opened, as
    ''' when it has never been written, it returns and the current values stay.
    ''' </summary>
    Public Sub ReadFile()
        Dim iLoopIndex As Integer
        Dim sFilename As String

        sFilename = System.IO.Path.Combine( _
               My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData, _
               "NKVar.dat")
        Dim theFileStream As System.IO.FileStream
        Try
            theFileStream = New System.IO.FileStream(sFilename, IO.FileMode.Open)

        Catch ex As Exception
            ' Only the open is guarded: a file shorter than this layout raises an end-of-stream
            ' error from the reader calls below.
            Return
        End Try
        Dim theBinaryReader As New System.IO.BinaryReader(theFileStream)
        'read data - use the reader that has not been closed and has the file open
        iTotalMarked = theBinaryReader.ReadDouble()
        For iLoopIndex = 0 To 79
            bSpotMarked(iLoopIndex) = theBinaryReader.ReadBoolean()
        Next
        bNewGame = theBinaryReader.ReadBoolean()
        bFastMode = theBinaryReader.ReadBoolean()

        bTempSoundEnabled = theBinaryReader.ReadBoolean()

        dCredits = theBinaryReader.ReadDouble()
        dTotalCardsDealt = theBinaryReader.ReadDouble()
        dTotalCreditsLost = theBinaryReader.ReadDouble()
        dTotalCreditsWon = theBinaryReader.ReadDouble()
        bSoundEnabled = theBinaryReader.ReadBoolean()
        ' The speed is read as a 4-byte integer, which matches what was written only if lGameSpeed
        ' is stored in that size.
        lGameSpeed = theBinaryReader.ReadInt32()


        theBinaryReader.Close()
        theFileStream.Close()
    End Sub

    ''' <summary>
    ''' Plays a sound file once through DirectSound. Each call loads a new buffer on mobjDevice and
    ''' replaces mobjSound with it.
    ''' </summary>
    Private Sub PlaySound(ByVal FileName As String)
        Dim objWaveFormat As New WaveFormat
        ' The buffer description starts from a default WaveFormat and then turns on volume
        ' control.
        Dim objBufferDesc As BufferDescription = New BufferDescription(objWaveFormat)

        objBufferDesc.ControlVolume = True

        ' Loading the buffer is outside the Try, so a missing or unreadable file raises an error
        ' to the caller, not a message box.
        mobjSound = New Microsoft.DirectX.DirectSound.Buffer(FileName, objBufferDesc, mobjDevice)
        Try
            ' Plays once from position 0, with no looping.
            mobjSound.Play(0, BufferPlayFlags.Default)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Starts a music file with DirectX AudioVideoPlayback; passing True makes Audio start playing
    ''' as soon as it is created. Errors are shown in a message box.
    ''' </summary>
    Private Sub PlayMidi(ByVal FileName As String)
        Try
            mobjmidi = New Audio(FileName, True)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Stops and disposes the current music object and clears the reference, so a second call does
    ''' nothing.
    ''' </summary>
    Private Sub StopMidi()
        If Not mobjmidi Is Nothing Then
            'Stop the playing and clean up
            mobjmidi.Stop()
            mobjmidi.Dispose()

            mobjmidi = Nothing
        End If
    End Sub



    ''' <summary>
    ''' Before the form closes, the game is marked as new and the session is saved.
    ''' </summary>
    Private Sub frmMainBoard_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        bNewGame = True
        Writefile()
    End Sub

    ''' <summary>
    ''' Raises the bet by one up to iMaxBet. It then redraws the board and turns on the Erase, Start
    ''' and Play Max buttons that apply.
    ''' </summary>
    Private Sub BetOneButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BetOneButton.Click
        Text = "Vegas Video Keno"
        ' The first bet click after a game has run starts the bet again from zero, so it becomes 1
        ' below.
        If bGameRunning Then
            bGameRunning = False
            iAmountBet = 0
        End If

        If iAmountBet < iMaxBet Then
            iAmountBet = iAmountBet + 1
            AmountBetLabel.Text = iAmountBet
        End If
        If iAmountBet > 0 Then
            ResetToMark()
            EraseButton.Enabled = True
            EraseButton.Image = My.Resources.erase_lit
            ' Start needs at least two marked spots, the same limit MarkSpot uses for the lower
            ' buttons.
            If iTotalMarked > 1 Then
                Start_Button.Enabled = True
                Start_Button.Image = My.Resources.start_lit
                ' Credits must be strictly greater than the maximum bet. Example: with iMaxBet 10
                ' and 10 credits, Play Max stays off.
                If dCredits > iMaxBet Then
                    PlayMaxButton.Enabled = True
                    PlayMaxButton.Image = My.Resources.play4_lit
                End If
            End If
            EnableBoard()
        End If
    End Sub


    ''' <summary>
    ''' Redraws the board to show only the player's marks, clearing hit and draw images and the hit
    ''' count. It leaves bSpotMarked unchanged.
    ''' </summary>
    Private Sub ResetToMark()
        Dim i As Integer
        EnableBoard()
        SpotsHitLabel.Text = ""
        Text = "Vegas Video Keno"
        For i = 0 To 79
            If bSpotMarked(i) Then
                NumberBox(i).Image = objCheck
            Else
                NumberBox(i).Image = Nothing
            End If

        Next
    End Sub

    ''' <summary>
    ''' Blanks every number box image but leaves the marks in bSpotMarked, so ResetToMark can bring
    ''' them back.
    ''' </summary>
    Private Sub LowerDisplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LowerDisplay.Click
        Dim i As Integer
        For i = 0 To 79
            NumberBox(i).Image = Nothing
        Next
    End Sub

    Private Sub BetOneButton_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BetOneButton.MouseUp
        LowerDisplay.Text = "Mark 2-10 Spots"
        ' Once the bet reaches the maximum, the Bet One button is dimmed and disabled so it cannot
        ' pass the cap.
        If iAmountBet = iMaxBet Then
            BetOneButton.Enabled = False
            BetOneButton.Image = My.Resources.betone_dim
        End If
    End Sub


    ''' <summary>
    ''' Toggles one spot and keeps iTotalMarked, the box image, the marked-count label and the lower
    ''' buttons in step.
    ''' </summary>
    Private Function MarkSpot(ByVal Spot As Integer)
        ' Removing a mark is allowed whatever the count.
        If bSpotMarked(Spot) Then
            bSpotMarked(Spot) = False
            NumberBox(Spot).Image = Nothing
            iTotalMarked = iTotalMarked - 1
        ElseIf iTotalMarked > iMaxMarked Then
            MsgBox("Max " & (iMaxMarked + 1) & " Spots")
        Else
            bSpotMarked(Spot) = True
            NumberBox(Spot).Image = objCheck
            iTotalMarked = iTotalMarked + 1
        End If

        SpotsMarkedLabel.Text = iTotalMarked

        ' Two or more marks turn the lower buttons on and fewer turn them off, so the two checks
        ' never both fire.
        If iTotalMarked > 1 Then EnableLowerButtons()
        If iTotalMarked < 2 Then DisableLowerButtons()
    End Function

    ''' <summary>
    ''' Each NumberBoxN click handler from here on passes its own index N to MarkSpot, from 0 to 79.
    ''' </summary>
    Private Sub NumberBox0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox0.Click
        MarkSpot(0)
    End Sub

    Private Sub NumberBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox1.Click
        MarkSpot(1)
    End Sub

    Private Sub NumberBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox2.Click
        MarkSpot(2)
    End Sub

    Private Sub NumberBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox3.Click
        MarkSpot(3)
    End Sub

    Private Sub NumberBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox4.Click
        MarkSpot(4)
    End Sub

    Private Sub NumberBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox5.Click
        MarkSpot(5)
    End Sub

    Private Sub NumberBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox6.Click
        MarkSpot(6)
    End Sub

    Private Sub NumberBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox7.Click
        MarkSpot(7)
    End Sub

    Private Sub NumberBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox8.Click
        MarkSpot(8)
    End Sub

    Private Sub NumberBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox9.Click
        MarkSpot(9)
    End Sub

    Private Sub NumberBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox10.Click
        MarkSpot(10)
    End Sub

    Private Sub NumberBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox11.Click
        MarkSpot(11)
    End Sub

    Private Sub NumberBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox12.Click
        MarkSpot(12)
    End Sub

    Private Sub NumberBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox13.Click
        MarkSpot(13)
    End Sub

    Private Sub NumberBox14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox14.Click
        MarkSpot(14)
    End Sub

    Private Sub NumberBox15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox15.Click
        MarkSpot(15)
    End Sub

    Private Sub NumberBox16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox16.Click
        MarkSpot(16)
    End Sub

    Private Sub NumberBox17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox17.Click
        MarkSpot(17)
    End Sub

    Private Sub NumberBox18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox18.Click
        MarkSpot(18)
    End Sub

    Private Sub NumberBox19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox19.Click
        MarkSpot(19)
    End Sub

    Private Sub NumberBox20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox20.Click
        MarkSpot(20)
    End Sub

    Private Sub NumberBox21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox21.Click
        MarkSpot(21)
    End Sub

    Private Sub NumberBox22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox22.Click
        MarkSpot(22)
    End Sub

    Private Sub NumberBox23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox23.Click
        MarkSpot(23)
    End Sub

    Private Sub NumberBox24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox24.Click
        MarkSpot(24)
    End Sub

    Private Sub NumberBox25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox25.Click
        MarkSpot(25)
    End Sub

    Private Sub NumberBox26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox26.Click
        MarkSpot(26)
    End Sub

    Private Sub NumberBox27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox27.Click
        MarkSpot(27)
    End Sub

    Private Sub NumberBox28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox28.Click
        MarkSpot(28)
    End Sub

    Private Sub NumberBox29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox29.Click
        MarkSpot(29)
    End Sub

    Private Sub NumberBox30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox30.Click
        MarkSpot(30)
    End Sub

    Private Sub NumberBox31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox31.Click
        MarkSpot(31)
    End Sub

    Private Sub NumberBox32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox32.Click
        MarkSpot(32)
    End Sub

    Private Sub NumberBox33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox33.Click
        MarkSpot(33)
    End Sub

    Private Sub NumberBox34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox34.Click
        MarkSpot(34)
    End Sub

    Private Sub NumberBox35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox35.Click
        MarkSpot(35)
    End Sub

    Private Sub NumberBox36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox36.Click
        MarkSpot(36)
    End Sub

    Private Sub NumberBox37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox37.Click
        MarkSpot(37)
    End Sub

    Private Sub NumberBox38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox38.Click
        MarkSpot(38)
    End Sub

    Private Sub NumberBox39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox39.Click
        MarkSpot(39)
    End Sub

    Private Sub NumberBox40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox40.Click
        MarkSpot(40)
    End Sub

    Private Sub NumberBox41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox41.Click
        MarkSpot(41)
    End Sub

    Private Sub NumberBox42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox42.Click
        MarkSpot(42)
    End Sub

    Private Sub NumberBox43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox43.Click
        MarkSpot(43)
    End Sub

    Private Sub NumberBox44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox44.Click
        MarkSpot(44)
    End Sub

    Private Sub NumberBox45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox45.Click
        MarkSpot(45)
    End Sub

    Private Sub NumberBox46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox46.Click
        MarkSpot(46)
    End Sub

    Private Sub NumberBox47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox47.Click
        MarkSpot(47)
    End Sub

    Private Sub NumberBox48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox48.Click
        MarkSpot(48)
    End Sub

    Private Sub NumberBox49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox49.Click
        MarkSpot(49)
    End Sub

    Private Sub NumberBox50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox50.Click
        MarkSpot(50)
    End Sub

    Private Sub NumberBox51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox51.Click
        MarkSpot(51)
    End Sub

    Private Sub NumberBox52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox52.Click
        MarkSpot(52)
    End Sub

    Private Sub NumberBox53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox53.Click
        MarkSpot(53)
    End Sub

    Private Sub NumberBox54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox54.Click
        MarkSpot(54)
    End Sub

    Private Sub NumberBox55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox55.Click
        MarkSpot(55)
    End Sub

    Private Sub NumberBox56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox56.Click
        MarkSpot(56)
    End Sub

    Private Sub NumberBox57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox57.Click
        MarkSpot(57)
    End Sub

    Private Sub NumberBox58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox58.Click
        MarkSpot(58)
    End Sub

    Private Sub NumberBox59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox59.Click
        MarkSpot(59)
    End Sub

    Private Sub NumberBox60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox60.Click
        MarkSpot(60)
    End Sub

    Private Sub NumberBox61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox61.Click
        MarkSpot(61)
    End Sub

    Private Sub NumberBox62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox62.Click
        MarkSpot(62)
    End Sub

    Private Sub NumberBox63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox63.Click
        MarkSpot(63)
    End Sub

    Private Sub NumberBox64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox64.Click
        MarkSpot(64)
    End Sub

    Private Sub NumberBox65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox65.Click
        MarkSpot(65)
    End Sub

    Private Sub NumberBox66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox66.Click
        MarkSpot(66)
    End Sub

    Private Sub NumberBox67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox67.Click
        MarkSpot(67)
    End Sub

    Private Sub NumberBox68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox68.Click
        MarkSpot(68)
    End Sub

    Private Sub NumberBox69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox69.Click
        MarkSpot(69)
    End Sub

    Private Sub NumberBox70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox70.Click
        MarkSpot(70)
    End Sub

    Private Sub NumberBox71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox71.Click
        MarkSpot(71)
    End Sub

    Private Sub NumberBox72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox72.Click
        MarkSpot(72)
    End Sub

    Private Sub NumberBox73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox73.Click
        MarkSpot(73)
    End Sub

    Private Sub NumberBox74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox74.Click
        MarkSpot(74)
    End Sub

    Private Sub NumberBox75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox75.Click
        MarkSpot(75)
    End Sub

    Private Sub NumberBox76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox76.Click
        MarkSpot(76)
    End Sub

    Private Sub NumberBox77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox77.Click
        MarkSpot(77)
    End Sub

    Private Sub NumberBox78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox78.Click
        MarkSpot(78)
    End Sub

    Private Sub NumberBox79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox79.Click
        MarkSpot(79)
    End Sub

    Private Sub ChangeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeButton.Click
        Text = "Vegas Video Keno"
        ' Opens the options dialog modally; this form waits until it closes.
        frmOptions.ShowDialog()
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only if wired up elsewhere. It raises the draw amount by
    ''' 5.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        iDrawAmount = iDrawAmount + 5
    End Sub


    ''' <summary>
    ''' Escape sets bAutoExit for the auto-play loop, and Space sets bPayNow for the payout count in
    ''' PayMe.
    ''' </summary>
    Private Sub frmMainBoard_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then bAutoExit = True
        If e.KeyCode = Keys.Space Then bPayNow = True
        ' Each key code is added to a running total in iKeysPressed. When the total reaches one of
        ' the values below, a setting changes and the total goes back to zero.
        secret(e.KeyCode)

        Select Case iKeysPressed
            Case 1049
                ' iDrawAmount is the inclusive top index of the draw loop in RunAutoGame, so 21
                ' draws 22 numbers, as the message says.
                iDrawAmount = 21
                MsgBox("Cheats Enabled" & vbCrLf & "Draw Amount is 22")
                iKeysPressed = 0
            Case 1371
                iDrawAmount = 25
                MsgBox("Cheats Enabled" & vbCrLf & "Draw Amount is 26")
                iKeysPressed = 0
            Case 1603
                iDrawAmount = 59
                MsgBox("Cheats Enabled" & vbCrLf & "Draw Amount is 40")
                iKeysPressed = 0
            Case 966
                iMaxBet = 15
                MsgBox("Cheats Enabled" & vbCrLf & "Max Bet Increased")
                iKeysPressed = 0
            Case 1288
                iMaxBet = 50
                MsgBox("Cheats Enabled" & vbCrLf & "Max Bet Increased")
                iKeysPressed = 0
        End Select
    End Sub

    ''' <summary>
    ''' Adds a key code to the running total that frmMainBoard_KeyDown checks. The total is only
    ''' cleared when a listed value is reached.
    ''' </summary>
    Private Sub secret(ByVal x As Integer)
        iKeysPressed = iKeysPressed + x
    End Sub

    ''' <summary>
    ''' Sets the bet to the maximum and starts a game at once, but only when credits are strictly
    ''' greater than the maximum bet.
    ''' </summary>
    Private Sub PlayMaxButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayMaxButton.Click
        Text = "Vegas Video Keno"
        If dCredits > iMaxBet Then
            ' Clearing bGameRunning here keeps the next Bet One click from setting the bet back to
            ' zero.
            bGameRunning = False
            iAmountBet = iMaxBet
            AmountBetLabel.Text = iAmountBet
            Start_button_Click(Start_Button, e)
        End If
    End Sub

    Private Sub SpeedControl_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeedControl.Scroll
        ' The slider is reversed into a delay: a higher value gives a shorter pause per drawn
        ' number. Example: a value of 5 gives 500 and 405 gives 100.
        lGameSpeed = 505 - SpeedControl.Value

    End Sub

    ''' <summary>
    ''' Clears every mark. The board is first redrawn to show marks only, then each marked spot is
    ''' toggled off through MarkSpot so that the count, labels and buttons follow.
    ''' </summary>
    Private Sub EraseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EraseButton.Click
        Dim iSpot As Integer
        ResetToMark()
        For iSpot = 0 To 79
            If bSpotMarked(iSpot) Then
                MarkSpot(iSpot)
                ' The short pause makes the marks disappear one by one.
                Delay(20)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Has no Handles clause. It resets the overall statistics and labels and sets credits to a
    ''' fixed amount.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        dTotalCreditsLost = 0
        dTotalCreditsWon = 0
        dTotalCardsDealt = 0
        KenoReturnLabel.Text = ""
        CardsDealtLabel.Text = ""
        dCredits = 3444
    End Sub

    ''' <summary>
    ''' Runs a number of automatic games chosen in the auto-play dialog. A bet and at least two
    ''' marked spots are required first.
    ''' </summary>
    Private Sub AutoPlayButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoPlayButton.Click
        Dim i2 As Double
        If iAmountBet < 1 Then
            MsgBox("You Must Place A Bet First")
            Return
        End If
        If iTotalMarked < 2 Then
            MsgBox("You Must Mark Spots First")
            Return
        End If

        ' The dialog is expected to set bAutoCancel and dAutoPlays. A cancel or a count below 1
        ' ends the run before anything changes.
        frmAutoPlay.ShowDialog()
        If bAutoCancel Then Return
        If dAutoPlays < 1 Then Return

        ' The auto-play totals are reset here, so the return and win or loss shown cover this run
        ' only.
        dTotalAutoCreditsLost = 0
        dTotalAutoCreditsWon = 0
        dTotalAutoDealt = 0
        bAutoExit = False
        ' The board and lower buttons are disabled for the run so marks and the bet cannot change
        ' between games.
        DisableBoard()
        DisableLowerButtons()
        bAutoPlayMode = True
        CenterStatusLabel.Text = "Press The Escape Key To Exit Auto Play."
        For i2 = 1 To dAutoPlays
            RunAutoGame()
            Text = "Auto Playing:  " & Format(i2, "###,###,###,##0") & " Of " & Format(dAutoPlays, _
                "###,###,###,##0") & " Boards Dealt. AutoPlay Return " & Format(AutoReturnPercentage(), "##.#0%")
            ' DoEvents lets frmMainBoard_KeyDown run, so a press of Escape can set bAutoExit.
            ' Without it the loop could not be stopped.
            Application.DoEvents()
            If bAutoExit Then Exit For
        Next

        ' Chooses the title from the net result. Example: 180 credits won against 200 lost shows a
        ' loss of 20.
        If dTotalAutoCreditsWon > dTotalAutoCreditsLost Then
            Text = "AutoPlay Win: " & Format(dTotalAutoCreditsWon - dTotalAutoCreditsLost, "###,###,###,##0") & " Credits"
        Else
            Text = "AutoPlay Loss: " & Format(Math.Abs(dTotalAutoCreditsLost - dTotalAutoCreditsWon), "###,###,###,##0") & " Credits"
        End If
        ' A tie first takes the loss branch, showing a loss of 0, so this line must come last to
        ' replace that title.
        If dTotalAutoCreditsWon = dTotalAutoCreditsLost Then Text = "AutoPlay Broke Even"

        EnableLowerButtons()
        bAutoPlayMode = False
        CenterStatusLabel.Text = "Play Max Coins"
    End Sub

    ''' <summary>
    ''' Plays one automatic game: it takes the bet from credits, draws iDrawAmount + 1 numbers,
    ''' marks hits as they come, then pays through PayMe and updates the return labels.
    ''' </summary>
    Private Sub RunAutoGame()
        Dim iDx As Integer
        ResetToPlay()
        bGameRunning = True
        bPayNow = False
        ' The bet is taken from credits and added to both loss totals before the draw, so winnings
        ' from PayMe are gross, not net.
        dTotalCardsDealt = dTotalCardsDealt + 1
        dTotalAutoDealt = dTotalAutoDealt + 1
        dTotalCreditsLost = dTotalCreditsLost + iAmountBet
        dTotalAutoCreditsLost = dTotalAutoCreditsLost + iAmountBet
        dCredits = dCredits - iAmountBet
        CreditsLabel.Text = Format(dCredits, "###,###,###,##0")
        ' GenerateNumbers is called 21 times (0 To 20) before the draw is read.
        For iDx = 0 To 20
            GenerateNumbers()
        Next

        ' The loop runs from 0 through iDrawAmount inclusive. Example: iDrawAmount 19 reveals 20
        ' numbers.
        For iDx = 0 To iDrawAmount
            If bSpotMarked(iDrawNumbers(iDx)) Then
                iSpotsHit = iSpotsHit + 1

                ' iTotalSpotsHit keeps a per-number count of hits across all games.
                iTotalSpotsHit(iDrawNumbers(iDx)) = iTotalSpotsHit(iDrawNumbers(iDx)) + 1

                NumberBox(iDrawNumbers(iDx)).Image = objHitCheck
                ' Only the auto-play sound flag is checked here, since this runs only inside
                ' auto-play.
                If bTempSoundEnabled And bFastMode = False Then PlaySound("Data\hit_sound.dat")
                SpotsHitLabel.Text = iSpotsHit
            Else
                NumberBox(iDrawNumbers(iDx)).Image = BoxHolder(iDrawNumbers(iDx))
                If bTempSoundEnabled And bFastMode = False Then PlaySound("Data\draw_sound.dat")
            End If
            ' The win display is refreshed after every drawn number once two or more spots have
            ' hit.
            If iSpotsHit > 1 Then ShowWin(iSpotsHit, iTotalMarked)
            If bFastMode = False Then Delay(lGameSpeed)
        Next

        PayMe()

        Dim dReturn As Double
        dReturn = ReturnPercentage()

        ' The overall return label is only updated when ReturnPercentage gives more than zero.
        If dReturn > 0 Then KenoReturnLabel.Text = "Overall Keno Return: " & Format(dReturn, "##.#0%")
        CardsDealtLabel.Text = "Total Boards Played: " & Format(dTotalCardsDealt, "###,###,###,##0")

    End Sub

    ''' <summary>
    ''' Gives the auto-play return as credits won divided by credits lost. It returns 0 when nothing
    ''' has been lost yet, which also avoids dividing by zero, and when nothing has been won.
    ''' Example: 180 won over 200 lost gives 0.9, which the "##.#0%" format shows as 90.00%.
    ''' </summary>
    Private Function AutoReturnPercentage() As Double
        If dTotalAutoCreditsLost < 1 Then
            Return (0)
        Else
            If dTotalAutoCreditsWon < 1 Then
                Return (0)
            Else
                Return (dTotalAutoCreditsWon / dTotalAutoCreditsLost)
            End If
        End If
    End Function

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Disposes the designer component list, and the Finally makes sure the base form is always
        ' disposed, even if that step throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
