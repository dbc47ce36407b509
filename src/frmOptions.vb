''' <summary>
''' The options dialog edits the shared sound flag, shows a pay-scale image matching the current
''' bet, and can close itself, quit the program or open a web page. On load the two sound buttons
''' are set from bSoundEnabled; each button's click writes the flag back at once and checks only
''' itself, so no apply step exists.
''' </summary>
Public Class frmOptions

    Private Sub SoundEnabledOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SoundEnabledOff.Click

        bSoundEnabled = False

        SoundEnabledOn.Checked = False
        SoundEnabledOff.Checked = True

    End Sub

    Private Sub SoundEnabledOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SoundEnabledOn.Click

        bSoundEnabled = True

        SoundEnabledOff.Checked = False
        SoundEnabledOn.Checked = True

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Me.Close()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Quits the whole program rather than just this dialog; End stops it outright.
        Application.Exit()
        Me.Close()
        End

    End Sub

    Private Sub frmOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        If bSoundEnabled = True Then
            SoundEnabledOff.Checked = False
            SoundEnabledOn.Checked = True
        Else
            SoundEnabledOff.Checked = True
            SoundEnabledOn.Checked = False
        End If

        ' Bets 0 and 1 both show PAY1; any value outside 0 to 4 keeps the current image.
        Select Case iAmountBet
            Case 0
                PayScaleControl.Image = My.Resources.PAY1
            Case 1
                PayScaleControl.Image = My.Resources.PAY1
            Case 2
                PayScaleControl.Image = My.Resources.PAY2
            Case 3
                PayScaleControl.Image = My.Resources.PAY3
            Case 4
                PayScaleControl.Image = My.Resources.PAY4
        End Select


    End Sub

    Private Sub NavigateWebURL(ByVal URL As String)

        Try
            ' Tries a fixed Firefox path first; if starting it throws, the system's default
            ' handler opens the URL.
            Process.Start("C:\Program Files\Mozilla Firefox\firefox.exe", URL)
        Catch ex As Exception
            Process.Start(URL)
        End Try

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        LinkLabel1.LinkVisited = True
        NavigateWebURL("http://www.examplesoftware.example")

    End Sub

End Class
