''' <summary>
''' Runs the program's own Main as launch does and reads the main board's credits and status once it
''' is visible, then closes it so Main returns.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub TheProgramOpensTheMainBoardWithFiveThousandCredits()
        NewProcess()
        Dim credits As String = Nothing, status As String = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim board = Application.OpenForms.OfType(Of frmMainBoard)().FirstOrDefault()
                                   If board Is Nothing OrElse Not board.Visible Then Return
                                   timer.Stop()
                                   credits = board.CreditsLabel.Text
                                   status = board.CenterStatusLabel.Text
                                   board.Close()
                               End Sub
        timer.Start()
        ' Main blocks until its form closes, so the reading happens in the timer's tick on Main's
        ' message loop.
        Vegas_Video_Keno.My.MyApplication.Main(New String() {})
        timer.Dispose()
        Assert.Equal("5,000", credits)
        Assert.Equal("Click Bet One to Mark Cards!", status)
    End Sub

End Class
