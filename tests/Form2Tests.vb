Public Class Form2Tests

    ''' <summary>
    ''' With no line to complete or block, X's square locks and O goes on one free square;
    ''' where X has two in a line, O blocks it.
    ''' </summary>
    <Fact>
    Public Sub TheComputerBlocksTwoXsElsePlaysAFreeSquare()
        OnUiThread(Sub()
                       Dim f = Forms.Form2
                       f.Show()
                       Click(f, 5)
                       Dim board = Marks(f)
                       Assert.Equal("x"c, board(4))
                       Assert.Equal(1, board.Count(Function(c) c = "o"c))
                       Assert.Equal(7, board.Count(Function(c) c = "-"c))
                       Assert.False(Square(f, 5).Enabled)
                       Assert.False(Square(f, board.IndexOf("o"c) + 1).Enabled)

                       Lay(f, "x--------")
                       Click(f, 2)
                       Assert.Equal("xxo------", Marks(f))
                   End Sub)
    End Sub

    ''' <summary>
    ''' X's win ends the game before the computer moves; O completes its own line rather
    ''' than block X's. Each win shows its message, locks the board and counts once.
    ''' </summary>
    <Theory>
    <InlineData("xx-oo----", 3, "xxxoo----", "X برنده شد!", "1 0 0")>
    <InlineData("oo-xx----", 9, "oooxx---x", "O برنده شد!", "0 1 0")>
    Public Sub AWinLocksTheBoardAndCountsOnce(ByVal before As String, ByVal square As Integer, ByVal after As String, ByVal result As String, ByVal tallies As String)
        OnUiThread(Sub()
                       Dim f = Forms.Form2
                       f.Show()
                       Lay(f, before)
                       Assert.Equal({"برنده"}, Answering(DialogResult.OK, Sub() Click(f, square)))
                       Assert.Equal(after, Marks(f))
                       Assert.Equal(result, f.Nobat.Text)
                       Assert.True(Locked(f))
                       Assert.Equal(tallies, f.Bord.Text & " " & f.Bakht.Text & " " & f.Tasavi.Text)
                   End Sub)
    End Sub

    ''' <summary>
    ''' X's last mark fills the board with no line: the computer has no square left.
    ''' </summary>
    <Fact>
    Public Sub AFullBoardWithoutALineIsADraw()
        OnUiThread(Sub()
                       Dim f = Forms.Form2
                       f.Show()
                       Lay(f, "xoxxooox-")
                       Assert.Empty(Answering(DialogResult.OK, Sub() Click(f, 9)))
                       Assert.Equal("xoxxoooxx", Marks(f))
                       Assert.Equal("بدون برنده", f.Nobat.Text)
                       Assert.Equal("0 0 1", f.Bord.Text & " " & f.Bakht.Text & " " & f.Tasavi.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub RestartClearsAndUnlocksTheBoardAndKeepsTheTallies()
        OnUiThread(Sub()
                       Dim f = Forms.Form2
                       f.Show()
                       Lay(f, "xx-oo----")
                       Answering(DialogResult.OK, Sub() Click(f, 3))
                       f.Button1.PerformClick()
                       Assert.Equal("---------", Marks(f))
                       Assert.True(Enumerable.Range(1, 9).All(Function(i) Square(f, i).Enabled))
                       Assert.Equal("نوبت x", f.Nobat.Text)
                       Assert.Equal("1", f.Bord.Text)
                   End Sub)
    End Sub

    ''' <summary>
    ''' The No path: "خروج" and a close of the window both ask, and No keeps the game.
    ''' </summary>
    <Fact>
    Public Sub NoAtTheExitQuestionKeepsTheGame()
        OnUiThread(Sub()
                       Dim f = Forms.Form2
                       f.Show()
                       Assert.Equal({"خروج"}, Answering(DialogResult.No, Sub() f.Button3.PerformClick()))
                       Assert.Equal({"خروج"}, Answering(DialogResult.No, Sub() f.Close()))
                       Assert.True(f.Visible)
                       Assert.Equal("Form2", OpenForms())
                   End Sub)
    End Sub

    <Fact>
    Public Sub AboutFadesInUntilOpaque()
        OnUiThread(Sub()
                       Dim f = Forms.Form2
                       f.Show()
                       f.Button4.PerformClick()
                       Assert.True(Forms.About_us.Visible)
                       Assert.True(Forms.About_us.Opacity < 1)
                       PumpUntil(Function() Not f.Timer1.Enabled)
                       Assert.Equal(1.0, Forms.About_us.Opacity)
                   End Sub)
    End Sub
End Class
