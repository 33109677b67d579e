Public Class Form1Tests

    ''' <summary>
    ''' X and O take turns; a line shows the winner's message and locks the board.
    ''' </summary>
    <Theory>
    <InlineData(New Integer() {1, 4, 2, 5, 3}, "xxxoo----", "X برنده شد!")>
    <InlineData(New Integer() {1, 4, 2, 5, 9, 6}, "xx-ooo--x", "O برنده شد!")>
    Public Sub TurnsAlternateUntilALineWins(ByVal squares As Integer(), ByVal board As String, ByVal result As String)
        OnUiThread(Sub()
                       Dim f = Forms.Form1
                       f.Show()
                       Click(f, squares(0))
                       Assert.Equal("نوبت o", f.Nobat.Text)
                       Dim captions = Answering(DialogResult.OK, Sub() Array.ForEach(squares.Skip(1).ToArray(), Sub(i) Click(f, i)))
                       Assert.Equal({"برنده"}, captions)
                       Assert.Equal(board, Marks(f))
                       Assert.Equal(result, f.Nobat.Text)
                       Assert.True(Locked(f))
                   End Sub)
    End Sub

    ''' <summary>
    ''' A full board without a line is a draw; "از نو" clears the board for X.
    ''' </summary>
    <Fact>
    Public Sub AFullBoardIsADrawAndRestartClearsIt()
        OnUiThread(Sub()
                       Dim f = Forms.Form1
                       f.Show()
                       Assert.Empty(Answering(DialogResult.OK, Sub() Array.ForEach({1, 2, 3, 5, 4, 6, 8, 7, 9}, Sub(i) Click(f, i))))
                       Assert.Equal("xoxxoooxx", Marks(f))
                       Assert.Equal("بدون برنده", f.Nobat.Text)
                       f.Button1.PerformClick()
                       Assert.Equal("---------", Marks(f))
                       Assert.True(Enumerable.Range(1, 9).All(Function(i) Square(f, i).Enabled))
                       Assert.Equal("نوبت x", f.Nobat.Text)
                   End Sub)
    End Sub
End Class
