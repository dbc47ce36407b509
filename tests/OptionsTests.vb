''' <summary>
''' Opens the options dialog through Change and checks the pay table it shows for the bet and the
''' sound choice it reads and sets; Exit Game runs in a child process since it ends the process.
''' </summary>
Public Class OptionsTests
    Inherits BoardTest

    <Fact>
    Public Sub ChangeOpensTheOptionsWithThePayTableOfTheBet()
        Dim board = NewBoard()
        Dim title As String = Nothing, table As Color
        Dim look = Sub(dialog As Form)
                       title = dialog.Text
                       ' One corner pixel tells which pay-table image the dialog shows.
                       table = CType(CType(dialog, frmOptions).PayScaleControl.Image, Bitmap).GetPixel(0, 0)
                       dialog.Close()
                   End Sub
        WithModal(Sub() Click(board.ChangeButton), look)
        Assert.Equal("Keno Options Menu", title)
        Assert.Equal(Vegas_Video_Keno.My.Resources.PAY1.GetPixel(0, 0), table)

        ' Three clicks raise the bet to three, so the third table should show.
        For bet = 1 To 3
            Click(board.BetOneButton)
        Next
        WithModal(Sub() Click(board.ChangeButton), look)
        Assert.Equal(Vegas_Video_Keno.My.Resources.PAY3.GetPixel(0, 0), table)
    End Sub

    <Fact>
    Public Sub SoundOnAndOffSetTheGamesSoundAndTheDialogShowsIt()
        Dim board = NewBoard()
        Dim shown As Boolean
        ' Each answer records the On button before clicking On or Off, then Button1.
        Dim choose = Function(sound As Boolean) Sub(dialog As Form)
                                                    Dim options = CType(dialog, frmOptions)
                                                    shown = options.SoundEnabledOn.Checked
                                                    Click(If(sound, options.SoundEnabledOn, options.SoundEnabledOff))
                                                    Click(options.Button1)
                                                End Sub
        WithModal(Sub() Click(board.ChangeButton), choose(True))
        ' A new process starts with sound off.
        Assert.False(shown)
        Assert.True(bSoundEnabled)

        WithModal(Sub() Click(board.ChangeButton), choose(False))
        Assert.True(shown)
        Assert.False(bSoundEnabled)
        Assert.False(Application.OpenForms.OfType(Of frmOptions)().Any(Function(dialog) dialog.Visible))
    End Sub

    <Fact>
    Public Sub ExitGameSavesTheGameAndEndsTheProgram()
        ' Starts the assembly that holds ChildProcess under mono, so Exit Game ends that process
        ' and not the test run.
        Dim start As New ProcessStartInfo("mono", """" & New Uri(GetType(ChildProcess).Assembly.CodeBase).LocalPath & """") With {
            .UseShellExecute = False, .RedirectStandardOutput = True}
        Using child = Process.Start(start)
            Dim output = child.StandardOutput.ReadToEnd().Split(New Char() {ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
            Assert.True(child.WaitForExit(60000))
            Assert.Equal(0, child.ExitCode)
            Assert.Single(output)
            ' The save's first eight bytes, read as a double, must hold 2.0, so the game was saved
            ' before the end.
            Assert.Equal(2.0, BitConverter.ToDouble(IO.File.ReadAllBytes(output(0).Trim()), 0))
        End Using
    End Sub

End Class
