<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMainBoard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A DirectSound buffer is created against a device, so mobjDevice must exist before mobjSound
    ''' is built from it.
    ''' </summary>
    Public mobjDevice As Microsoft.DirectX.DirectSound.Device
    Public mobjSound As Microsoft.DirectX.DirectSound.Buffer
    Public mobjmidi As Microsoft.DirectX.AudioVideoPlayback.Audio
    Public dWinnings As Double
    Public iBoardnumber As Integer
    Public iDrawAmount As Integer
    Public iTotalHits As Integer
    ''' <summary>
    '''This is the array to hold all the total lifetime hits
    ''' </summary>
    Public dTotalLifeHits(79) As Double
    Public bResetBet As Boolean

    Public iKeysPressed As Integer
    Public bCheatReset As Boolean
    Public bEnteringCheats As Boolean
    Public bFoundOne As Boolean
    Public iPayDiff As Integer
    Public iMaxMarked As Integer
    ''' <summary>
    ''' A VB bound of 79 gives 80 slots, indices 0 to 79, one per spot on the 80-number board. Slots
    ''' stay Nothing until filled, so don't index into this array before it is populated.
    ''' </summary>
    Public NumberBox(79) As PictureBox  'Create the array of picture numbers
    ''' <summary>
    ''' Same 0 to 79 range as NumberBox; keep the two arrays the same size if either changes.
    ''' </summary>
    Public BoxHolder(79) As Object '     Create the object array to hold the picture boxes.
    Public objCheck As Object
    Public objHitCheck As Object
    Public HitSound As Object
    Public objJackPotImage As Object
    Public MarkedLetters As Object
    ''' <summary>
    ''' Dim at class level is Private, so only this class can read or set this flag and the next
    ''' one, unlike the Public fields around them.
    ''' </summary>
    Dim bAutoMarking As Boolean
    Dim bMarkingNumbers As Boolean
    ''' <summary>
    ''' 80 counters, one per board index, in the same 0 to 79 range as dTotalLifeHits. Integer
    ''' fields start at 0 when the form is constructed.
    ''' </summary>
    Public iTotalSpotsHit(79) As Integer
    ''' <summary>
    ''' One flag per board index, 0 to 79. Every entry starts False, so a new form has no spots
    ''' marked.
    ''' </summary>
    Public bSpotMarked(79) As Boolean
    Public iTotalMarked As Integer
    Public iMarked As Integer
    Public iSpotsHit As Integer
    Public bMarkingCards As Boolean
    Public bStopAuto As Boolean
    ''' <summary>
    ''' Twenty entries, indices 0 to 19, unlike the 80-entry spot arrays. Don't loop over it with
    ''' the board's 0 to 79 bounds.
    ''' </summary>
    Dim bEnableBoard(19) As Boolean
    Public iMaxBet As Integer

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Keep InitializeComponent first. The control fields above have no initializers, so they stay
    ''' Nothing until it assigns them, and any setup that touches a control must come after this
    ''' call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
