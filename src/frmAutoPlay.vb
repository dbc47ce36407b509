''' <summary>
''' A setup dialog for an auto-play run, driven by shared flags that this class reads and writes but
''' does not declare. On load it places the fast-mode and sound knobs according to bFastMode and
''' bTempSoundEnabled. It also works out how many plays the credits cover at the current bet and
''' puts that count on a slider. Dragging a knob nudges it a pixel at a time, and releasing it snaps
''' it to one end and flips its flag. Start sets bRunAutoPlay and Cancel sets bAutoCancel; either
''' then closes the form, leaving dAutoPlays at the chosen count.
''' </summary>
Public Class frmAutoPlay

    Private Sub FastModeKnob_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FastModeKnob.MouseMove

        ' With the flag on, each left-button move shifts the knob one pixel right. The knob only
        ' moves while Left is between 53 and 93, so it can reach 94. A knob left of 53 ignores the
        ' drag.
        If bFastMode = True Then
            If FastModeKnob.Left >= 53 Then
                If e.Button = Windows.Forms.MouseButtons.Left Then
                    If FastModeKnob.Left > 93 Then
                        Exit Sub
                    End If

                    FastModeKnob.SetBounds((FastModeKnob.Left + 1), 184, 27, 19)
                End If
            Else
                Exit Sub
            End If
        Else

            ' With the flag off, the knob moves one pixel left per move while Left is within 53 to
            ' 93.
            If FastModeKnob.Left <= 93 And FastModeKnob.Left >= 53 Then
                If e.Button = Windows.Forms.MouseButtons.Left Then
                    FastModeKnob.SetBounds((FastModeKnob.Left - 1), 184, 27, 19)
                End If
            Else
                Exit Sub
            End If
        End If
        System.Windows.Forms.Application.DoEvents()
    End Sub

    Private Sub FastModeKnob_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FastModeKnob.MouseDown
        System.Windows.Forms.Application.DoEvents()
    End Sub

    Private Sub FastModeKnob_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FastModeKnob.MouseUp
        ' Releasing toggles the flag and snaps the knob to the matching end, unless it already
        ' sits there. For example, with the flag off and the knob loaded at 92, a release moves it
        ' to 54 and turns fast mode on.
        If bFastMode = False Then
            If FastModeKnob.Left <> 54 Then
                FastModeKnob.SetBounds(54, 184, 27, 19)
                bFastMode = True
            End If
        Else
            If FastModeKnob.Left <> 93 Then
                FastModeKnob.SetBounds(93, 184, 27, 19)
                bFastMode = False
            End If
        End If
    End Sub

    Private Sub frmAutoPlay_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Loaded positions are 52 and 92, a little off the 54 and 93 that MouseUp snaps to.
        If bFastMode Then
            FastModeKnob.SetBounds(52, 184, 27, 19)

        Else
            FastModeKnob.SetBounds(92, 184, 27, 19)
        End If

        If bTempSoundEnabled Then
            SoundKnob.SetBounds(52, 242, 27, 19)
        Else
            SoundKnob.SetBounds(92, 242, 27, 19)
        End If

        ' Clears the cancel flag and restores the lit button images, since a previous press
        ' swapped in the pressed images.
        bAutoCancel = False
        AutoCancelButton.SetBounds(178, 234, 112, 33)
        AutoCancelButton.Enabled = True
        AutoCancelButton.Image = My.Resources.Resources.autocancellit

        AutoStartButton.SetBounds(296, 234, 110, 31)
        AutoStartButton.Enabled = True
        AutoStartButton.Image = My.Resources.Resources.autostartlit

        ' Whole plays the credits can cover at the current bet: 1,000 credits at a bet of 4 gives
        ' 250, and 7 credits at 4 gives 1.
        dAutoPlays = dCredits \ iAmountBet
        ' The cap keeps the count small enough for the CType to Integer used for the slider's
        ' Maximum.
        If dAutoPlays > 250000 Then
            dAutoPlays = 250000
        End If
        AutoPlaySpeedSlider.Maximum = CType(dAutoPlays, Integer)
        AutoPlaySpeedSlider.Minimum = 1
        ' The slider starts at half its range by integer division, and at no less than its
        ' minimum: a maximum of 250 starts at 125, and a maximum of 1 at 1.
        AutoPlaySpeedSlider.Value = Math.Max(CType(dAutoPlays \ 2, Integer), AutoPlaySpeedSlider.Minimum)

        ' Shows the count the slider starts at.
        AutoPlayNumberLabel.Text = Format(AutoPlaySpeedSlider.Value, "###,###,###,##0")
        ' Sets dAutoPlays to the starting slider value, so closing without scrolling uses half the
        ' affordable plays.
        dAutoPlays = AutoPlaySpeedSlider.Value
        AutoCreditsLabel.Text = Format(dCredits, "###,###,###,##0")
        AutoBetLabel.Text = iAmountBet

    End Sub

    Private Sub SoundKnob_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SoundKnob.MouseMove

        If bTempSoundEnabled Then
            If SoundKnob.Left >= 53 Then
                If e.Button = Windows.Forms.MouseButtons.Left Then
                    If SoundKnob.Left > 93 Then
                        Exit Sub
                    End If
                    SoundKnob.SetBounds((SoundKnob.Left + 1), 242, 27, 19)
                End If
            Else
                Exit Sub
            End If
        Else
            ' Same one-pixel drag as the fast-mode knob, on the sound knob's row at 242.
            If SoundKnob.Left <= 93 And SoundKnob.Left >= 53 Then
                If e.Button = Windows.Forms.MouseButtons.Left Then
                    SoundKnob.SetBounds((SoundKnob.Left - 1), 242, 27, 19)
                End If
            Else
                Exit Sub
            End If
        End If
        System.Windows.Forms.Application.DoEvents()
    End Sub

    Private Sub SoundKnob_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SoundKnob.MouseUp

        ' Same toggle-and-snap rule as the fast-mode knob, applied to bTempSoundEnabled.
        If bTempSoundEnabled = False Then
            If SoundKnob.Left <> 54 Then
                SoundKnob.SetBounds(54, 242, 27, 19)
                bTempSoundEnabled = True
            End If
        Else
            If SoundKnob.Left <> 93 Then
                SoundKnob.SetBounds(93, 242, 27, 19)
                bTempSoundEnabled = False
            End If
        End If
    End Sub

    Private Sub SoundKnob_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SoundKnob.MouseDown
        System.Windows.Forms.Application.DoEvents()
    End Sub

    Private Sub AutoPlaySpeedSlider_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoPlaySpeedSlider.Scroll

        ' Keeps dAutoPlays equal to the slider, so the count set here is the one in force when the
        ' form closes.
        dAutoPlays = AutoPlaySpeedSlider.Value

        AutoPlayNumberLabel.Text = Format(dAutoPlays, "###,###,###,##0")
    End Sub

    Private Sub AutoCancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoCancelButton.Click
        ' Cancel and Start both close the form and differ only in which flag they set.
        bAutoCancel = True
        Me.Close()
    End Sub

    Private Sub AutoCancelButton_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AutoCancelButton.MouseDown
        ' Shows the pressed image as the mouse goes down; the next load puts the lit image back.
        AutoCancelButton.Image = My.Resources.Resources.autocanceldown
    End Sub

    Private Sub AutoStartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoStartButton.Click
        bRunAutoPlay = True
        Me.Close()
    End Sub

    Private Sub AutoStartButton_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AutoStartButton.MouseDown
        AutoStartButton.Image = My.Resources.Resources.autostartdown
    End Sub
End Class
