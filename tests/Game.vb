Imports System.Reflection

''' <summary>
''' Drives the game as a player does: a board opened as the program opens it, clicks and keys
''' through the controls' own events, and answers to the modal windows the game opens.
''' </summary>
Friend Module Game

    ''' <summary>The saves of a test run go to a folder of its own, set before the game runs.</summary>
    Sub New()
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", IO.Path.Combine(IO.Path.GetTempPath(), "VegasVideoKenoTests" & Process.GetCurrentProcess().Id))
    End Sub

    Friend Function SaveFile() As String
        Return IO.Path.Combine(FileIO.SpecialDirectories.CurrentUserApplicationData, "NKVar.dat")
    End Function

    ''' <summary>The game's state as a new process has it, with or without the saved game.</summary>
    Friend Sub NewProcess(Optional ByVal keepSave As Boolean = False)
        If Not keepSave Then IO.File.Delete(SaveFile())
        For Each field In GetType(GlobalRoutines).GetFields()
            If Not field.FieldType.IsArray Then field.SetValue(Nothing, If(field.FieldType.IsValueType, Activator.CreateInstance(field.FieldType), Nothing))
        Next
    End Sub

    ''' <summary>Opens the main board, the program's default instance, on a new process's state.</summary>
    Friend Function NewBoard(Optional ByVal keepSave As Boolean = False) As frmMainBoard
        NewProcess(keepSave)
        Dim board = Vegas_Video_Keno.My.MyProject.Forms.frmMainBoard
        board.Show()
        Return board
    End Function

    ''' <summary>Bets one coin and marks the given spots, then sets the fastest draw.</summary>
    Friend Function BoardWithSpots(ByVal ParamArray spots As Integer()) As frmMainBoard
        Dim board = NewBoard()
        Click(board.BetOneButton)
        For Each spot In spots
            Click(Cell(board, spot))
        Next
        Slide(board.SpeedControl, board.SpeedControl.Maximum)
        Return board
    End Function

    Friend Function Cell(ByVal board As frmMainBoard, ByVal spot As Integer) As PictureBox
        Return CType(board.Controls("NumberBox" & spot), PictureBox)
    End Function

    ''' <summary>A left click: refused on a dim control, as the mouse is; it takes the focus as the mouse gives it.</summary>
    Friend Sub Click(ByVal control As Control)
        Assert.True(control.Enabled, control.Name & " is dim")
        If control.CanSelect Then control.Select()
        Dim args As New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)
        Raise(control, "OnMouseDown", args)
        Raise(control, "OnClick", args)
        Raise(control, "OnMouseUp", args)
    End Sub

    ''' <summary>Moves a slider as the mouse does, raising its Scroll event.</summary>
    Friend Sub Slide(ByVal slider As TrackBar, ByVal value As Integer)
        slider.Value = value
        Raise(slider, "OnScroll", EventArgs.Empty)
    End Sub

    Friend Sub Key(ByVal board As Form, ByVal code As Keys)
        Raise(board, "OnKeyDown", New KeyEventArgs(code))
    End Sub

    ''' <summary>Calls a private or protected method of the game's, such as an event's handler.</summary>
    Friend Sub Raise(ByVal target As Object, ByVal method As String, ByVal ParamArray args As Object())
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, args)
    End Sub

    ''' <summary>Runs opener; once a modal window shows, answer gets it.</summary>
    Friend Sub WithModal(ByVal opener As Action, ByVal answer As Action(Of Form))
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim modal = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal)
                                   If modal Is Nothing Then Return
                                   timer.Stop()
                                   answer(modal)
                               End Sub
        timer.Start()
        opener()
        timer.Dispose()
    End Sub

    ''' <summary>Runs opener, closes the message box it shows and returns its text.</summary>
    Friend Function Message(ByVal opener As Action) As String
        Dim text As String = Nothing
        WithModal(opener, Sub(box)
                              text = CStr(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box))
                              box.Close()
                          End Sub)
        Return text
    End Function

    ''' <summary>What the sound stand-in played while action ran, a file name a line.</summary>
    Friend Function SoundsOf(ByVal action As Action) As String()
        Dim played As New IO.StringWriter
        Dim console = System.Console.Out
        System.Console.SetOut(played)
        Try
            action()
        Finally
            System.Console.SetOut(console)
        End Try
        Return played.ToString().Split(New String() {vbLf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(line) line.Trim().Replace("Sound played: ", "")).ToArray()
    End Function

End Module
