Public Class ChooseTests

    ''' <summary>
    ''' Choose_Load starts one of the nine entrances at random; each is then run on its own.
    ''' </summary>
    <Theory>
    <InlineData("zaher")>
    <InlineData("chap1")>
    <InlineData("rast1")>
    <InlineData("Rast2")>
    <InlineData("Chap2")>
    <InlineData("Bala")>
    <InlineData("Payeen")>
    <InlineData("Bala2")>
    <InlineData("Payeen2")>
    Public Sub EachEntranceEndsWholeOpaqueAndCentred(ByVal entrance As String)
        OnUiThread(Sub()
                       Dim f = Forms.Choose
                       Dim whole = f.Size
                       Dim timers = {f.Timer1, f.Timer2, f.Timer3, f.Timer4, f.Timer5, f.Timer6, f.Timer7, f.Timer8, f.Timer9}
                       f.Show()
                       PumpUntil(Function() Not timers.Any(Function(t) t.Enabled))
                       f.GetType().GetMethod(entrance, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, Nothing)
                       ' It starts no further than 150 px past the screen's top or bottom edge.
                       Assert.InRange(f.Top, -f.Height - 150, My.Computer.Screen.Bounds.Height + 150)
                       PumpUntil(Function() Not timers.Any(Function(t) t.Enabled))

                       Dim screen = My.Computer.Screen.Bounds
                       Assert.True(f.Width >= whole.Width AndAlso f.Height >= whole.Height, f.Size.ToString())
                       Assert.Equal(1.0, f.Opacity)
                       Assert.InRange(f.Left + f.Width \ 2, screen.Width \ 2 - 10, screen.Width \ 2 + 10)
                       Assert.InRange(f.Top + f.Height \ 2, screen.Height \ 2 - 10, screen.Height \ 2 + 10)
                   End Sub)
    End Sub

    ''' <summary>
    ''' "ورود" opens the chosen game and closes Choose, and the program runs on until
    ''' that game's window is closed.
    ''' </summary>
    <Theory>
    <InlineData(False, "Form1")>
    <InlineData(True, "Form2")>
    Public Sub EnterOpensTheChosenGameAndTheProgramRunsOnWithIt(ByVal againstTheComputer As Boolean, ByVal game As String)
        OnUiThread(Sub()
                       RunProgram(Sub()
                                      Forms.Choose.RadioButton2.Checked = againstTheComputer
                                      Forms.Choose.Button1.PerformClick()
                                  End Sub,
                                  Sub()
                                      Assert.Equal(game, OpenForms())
                                      Answering(DialogResult.Yes, Sub() Application.OpenForms(game).Close())
                                  End Sub)
                       Assert.Equal("", OpenForms())
                   End Sub)
    End Sub
End Class
