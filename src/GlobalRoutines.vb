Module GlobalRoutines

#Region "Global Routines"

    Public bByPassUnload As Boolean
    Public bToolTips As Boolean
    Public bFastMode As Boolean
    Public bAutoPlayMode As Boolean
    Public bSoundEnabled As Boolean
    Public bPayNow As Boolean

    Public iTempGameSpeed As Long
    Public dCredits As Double

    Public bGameRunning As Boolean

    Public iAmountBet As Integer

    Public dTotalCreditsWon As Double
    Public dTotalCreditsLost As Double

    Public dTotalCardsDealt As Double
    Public dTotalAutoCreditsLost As Double
    Public dTotalAutoCreditsWon As Double
    Public dTotalAutoDealt As Double

    Public bAutoExit As Boolean


    Public bRunAutoPlay As Boolean
    Public bNewGame As Boolean
    Public bTempNPayActive As Boolean
    Public bTempWayPayActive As Boolean
    Public bAutoCancel As Boolean
    Public iAutoTotalBet As Integer
    Public bQuickPickMode As Boolean
    Public bGameIsRegistered As Boolean
    Public dAutoPlays As Double
    Public dAutoAmount As Double


    Public lTempGameSpeed As Long
    Public lGameSpeed As Long
    Public dStartingCredits As Double
    Public dEndingCredits As Double
    Public bTempSoundEnabled As Boolean

    Public bBypassSaveGame As Boolean

#End Region

#Region "Keno Routines"

    Public ThisMoment As Date

#End Region


#Region "Keno Variables"

#Region "Keno Paytable Variables"



    Public iDrawNumbers(0 To 79) As Integer
    Public dDrawnNumbers(0 To 79) As Double

    Public dPay(0 To 9, 0 To 9) As Double
    Public dTempPay(0 To 9, 0 To 9) As Double

    Public SeedSwitch As Boolean

#End Region

#End Region

#Region "API_Declarations"

    Public Function GetTickCount() As UInteger
        Return CUInt(CLng(Environment.TickCount) And &HFFFFFFFFL)
    End Function

#End Region

    ''' <summary>
    ''' Waits at least the given milliseconds while pumping messages, so other event handlers can run before
    ''' it returns. For example, Delay(500) returns once 500 ticks have passed.
    ''' </summary>
    Public Sub Delay(ByVal Milliseconds As Long)
        Dim lngCurrentTickCount As Long
        Dim lngResumeTickCount As Long
        lngResumeTickCount = GetTickCount() + Milliseconds
        Do
            My.Application.DoEvents()
            lngCurrentTickCount = GetTickCount()
        Loop While lngCurrentTickCount < lngResumeTickCount
    End Sub

    Public Sub GenerateNumbers()


        'Keno Drawing Code
        Dim BallNumber(0 To 79) As Integer
        Dim MaxIndex As Integer
        Dim i As Integer
        Dim j As Integer
        Dim DrawNum As Integer

        MaxIndex = 79

        For i = 0 To MaxIndex
            BallNumber(i) = i
        Next

        ' Reseeds from the day number plus the seconds since midnight, so each call starts from
        ' the current time.
        Randomize(Int(DateAndTime.Now.ToOADate) + DateAndTime.Timer) 'mix it up

        ' Positions 0 to j hold the balls not yet drawn. Int((j + 1) * Rnd()) picks from 0 to j.
        ' Ball j then fills the emptied slot, so iDrawNumbers ends with each of 0 to 79 once.
        For j = MaxIndex To 0 Step -1
            DrawNum = Int((j + 1) * Rnd()) 'draw a number
            iDrawNumbers(MaxIndex - j) = BallNumber(DrawNum) 'Get the number drawn
            BallNumber(DrawNum) = BallNumber(j)

        Next

    End Sub

End Module
