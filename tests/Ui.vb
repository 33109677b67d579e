<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's real forms on a UI thread of the test's own. My.Forms keeps its default
''' instances per thread, so each test starts with fresh forms, as the program does.
''' </summary>
Friend Module Ui

    Friend ReadOnly Property Forms As Global.Dooz.My.MyProject.MyForms
        Get
            Return Global.Dooz.My.MyProject.Forms
        End Get
    End Property

    Friend Sub OnUiThread(ByVal body As Action)
        Dim fault As ExceptionDispatchInfo = Nothing
        Dim thread As New Threading.Thread(Sub()
                                               Try
                                                   body()
                                               Catch ex As Exception
                                                   fault = ExceptionDispatchInfo.Capture(ex)
                                               Finally
                                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                                       f.Dispose()
                                                   Next
                                               End Try
                                           End Sub)
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        thread.Join()
        If fault IsNot Nothing Then fault.Throw()
    End Sub

    ''' <summary>
    ''' Starts the program as its Main does and, while it runs, takes one step at each tick of a
    ''' timer in its message loop. Returns once the program has ended.
    ''' </summary>
    Friend Sub RunProgram(ByVal ParamArray steps As Action())
        Dim fault As ExceptionDispatchInfo = Nothing
        Dim taken = 0
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   If taken = steps.Length Then Return
                                   taken += 1
                                   Try
                                       steps(taken - 1)()
                                   Catch ex As Exception
                                       fault = ExceptionDispatchInfo.Capture(ex)
                                       Application.ExitThread()
                                   End Try
                               End Sub
        timer.Start()
        Global.Dooz.My.MyProject.Application.Run(New String() {})
        timer.Dispose()
        If fault IsNot Nothing Then fault.Throw()
        Assert.Equal(steps.Length, taken)
    End Sub

    ''' <summary>
    ''' Pumps the thread's messages, so that the forms' timers tick, until done holds.
    ''' </summary>
    Friend Sub PumpUntil(ByVal done As Func(Of Boolean))
        Dim clock = Stopwatch.StartNew()
        While Not done() AndAlso clock.Elapsed.TotalSeconds < 30
            Application.DoEvents()
            Threading.Thread.Sleep(1)
        End While
        Assert.True(done(), "timed out")
    End Sub

    ''' <summary>
    ''' Runs act and answers each message box that it opens; returns the boxes' captions.
    ''' </summary>
    Friend Function Answering(ByVal answer As DialogResult, ByVal act As Action) As List(Of String)
        Dim captions As New List(Of String)
        Dim timer As New Timer With {.Interval = 20}
        AddHandler timer.Tick, Sub()
                                   For Each box As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                       If box.Modal AndAlso box.DialogResult = DialogResult.None Then
                                           captions.Add(box.Text)
                                           box.DialogResult = answer
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            act()
        Finally
            timer.Dispose()
        End Try
        Return captions
    End Function

    Friend Function OpenForms() As String
        Return String.Join(",", Application.OpenForms.Cast(Of Form)().Select(Function(f) f.Name))
    End Function

    Friend Function Square(ByVal f As Form, ByVal i As Integer) As PictureBox
        Return CType(f.Controls("m" & i), PictureBox)
    End Function

    ''' <summary>
    ''' Reads squares m1 to m9 as nine characters: x, o, or - for a free square.
    ''' </summary>
    Friend Function Marks(ByVal f As Form) As String
        Dim x = CType(f.Controls("x"), PictureBox).Image
        Dim o = CType(f.Controls("o"), PictureBox).Image
        Return String.Concat(Enumerable.Range(1, 9).Select(Function(i) If(Square(f, i).Image Is x, "x", If(Square(f, i).Image Is o, "o", If(Square(f, i).Image Is Nothing, "-", "?")))))
    End Function

    ''' <summary>
    ''' Puts the marks of nine characters, as Marks reads them, on the board.
    ''' </summary>
    Friend Sub Lay(ByVal f As Form, ByVal board As String)
        For i = 1 To 9
            Square(f, i).Image = If(board(i - 1) = "-"c, Nothing, CType(f.Controls(board(i - 1)), PictureBox).Image)
        Next
    End Sub

    Friend Function Locked(ByVal f As Form) As Boolean
        Return Enumerable.Range(1, 9).All(Function(i) Not Square(f, i).Enabled)
    End Function

    ''' <summary>
    ''' Clicks square i through its Click event, as the mouse does.
    ''' </summary>
    Friend Sub Click(ByVal f As Form, ByVal i As Integer)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Square(f, i), New Object() {EventArgs.Empty})
    End Sub
End Module
