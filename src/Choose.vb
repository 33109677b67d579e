''' <summary>
''' Plays one of nine randomly chosen entrance animations when the form loads, then lets the user
''' open the next form or end the program. Load draws a number from 1 to 9 and calls one setup
''' method. That method hides the form or places it off-screen, sets a timer interval and starts the
''' matching timer. Each Tick handler then fades, moves or resizes the form by a fixed step and
''' stops its own timer once the target is reached. Timer4, Timer5, Timer8 and Timer9 first slide a
''' 100 by 100 form to the screen middle and then grow it, each using its own phase field.
''' </summary>
Public Class Choose
    ''' <summary>
    ''' The phase flags of Timer4, Timer5, Timer8 and Timer9. 0 means the form is still sliding and
    ''' 1 means it is growing.
    ''' </summary>
    Dim timer4Phase As Integer
    Dim timer5Phase As Integer
    Dim timer8Phase As Integer
    Dim timer9Phase As Integer

    ''' <summary>
    ''' The End statement stops the whole program at once, without closing its forms one by one.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        End
    End Sub

    Private Sub Choose_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Randomize()
        ' Rnd returns a value in [0, 1), so Int(Rnd() * 9) gives 0 to 8 and adding 1 gives 1 to 9,
        ' one value per Case. For example, Rnd 0.5 gives Int(4.5) + 1 = 5, which runs Chap2.
        Dim entrance As Object = Int(Rnd() * 9) + 1
        Select Case entrance
            Case 1
                zaher()
            Case 2
                chap1()
            Case 3
                rast1()
            Case 4
                Rast2()
            Case 5
                Chap2()
            Case 6
                Bala()
            Case 7
                Payeen()
            Case 8
                Bala2()
            Case 9
                Payeen2()
        End Select
    End Sub

    ' Timer1
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If Me.Opacity < 1 Then
            ' Each tick adds 0.035, so the opacity passes 1 on the 29th tick (about 1.015).
            ' Windows Forms clamps Opacity to 1, so the next tick stops the timer after roughly
            ' 0.75 s at 25 ms.
            Me.Opacity += 0.035
        Else
            Timer1.Stop()
        End If
    End Sub
    Private Sub zaher()
        Me.Opacity = 0
        Timer1.Interval = 25
        Timer1.Start()
    End Sub
    ' End Timer1


    'Timer2
    Private Sub chap1()
        ' Starting 150 pixels beyond the form's own width to the left keeps it fully off-screen
        ' before it slides right.
        Me.Left = -Me.Width - 150
        ' Integer division keeps Top a whole number, and the form stays vertically centred for the
        ' whole slide.
        Me.Top = My.Computer.Screen.Bounds.Height \ 2 - Me.Height \ 2
        Timer2.Interval = 15
        Timer2.Start()
    End Sub
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' The distance to the centre need not be a multiple of 10, so the form can stop up to 9
        ' pixels past the centre.
        If Me.Left < My.Computer.Screen.Bounds.Width \ 2 - Me.Width \ 2 Then
            Me.Left = Me.Left + 10
        Else
            Timer2.Stop()
        End If
    End Sub
    'End Timer2


    'Timer3
    Private Sub rast1()
        Me.Left = My.Computer.Screen.Bounds.Width + 50
        Me.Top = My.Computer.Screen.Bounds.Height \ 2 - Me.Height \ 2
        Timer3.Interval = 15
        Timer3.Start()
    End Sub
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' Mirror of Timer2: the form moves left until it reaches or passes the horizontal centre.
        If Me.Left > My.Computer.Screen.Bounds.Width \ 2 - Me.Width \ 2 Then
            Me.Left = Me.Left - 10
        Else
            Timer3.Stop()
        End If
    End Sub
    'End Timer3


    'Timer4
    Private Sub Rast2()
        ' The form is shrunk to 100 by 100 first, so the centring sums below use the small size.
        Me.Height = 100
        Me.Width = 100
        Me.Left = My.Computer.Screen.Bounds.Width + 20
        Me.Top = My.Computer.Screen.Bounds.Height \ 2 - Me.Height \ 2
        timer4Phase = 0
        Timer4.Interval = 15
        Timer4.Start()
    End Sub
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        If timer4Phase = 0 Then
            ' The target is recomputed on every tick from Me.Width, which stays 100 during this
            ' phase.
            If Me.Left > My.Computer.Screen.Bounds.Width \ 2 - Me.Width \ 2 Then
                Me.Left = Me.Left - 10

            Else
                timer4Phase = 1
            End If
        Else
            ' Widening by 10 while moving left by 5 grows the form evenly about its centre. From
            ' 100 it takes 34 ticks to reach 440, the first width not below 433. The height then
            ' grows from 100 to 200 in 10 ticks the same way.
            If Me.Width < 433 Then
                Me.Left = Me.Left - 5
                Me.Width = Me.Width + 10
            Else
                If Me.Height < 198 Then
                    Me.Top = Me.Top - 5
                    Me.Height = Me.Height + 10
                Else
                    Timer4.Stop()
                End If
            End If
        End If

    End Sub
    ' End Timer4

    'Timer5
    Private Sub Chap2()
        Me.Height = 100
        Me.Width = 100
        ' Me.Width is already 100 here, so the form starts at Left = -250.
        Me.Left = -Me.Width - 150
        Me.Top = My.Computer.Screen.Bounds.Height \ 2 - Me.Height \ 2
        timer5Phase = 0
        Timer5.Interval = 15
        Timer5.Start()
    End Sub
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        If timer5Phase = 0 Then
            If Me.Left < My.Computer.Screen.Bounds.Width \ 2 - Me.Width \ 2 Then
                Me.Left = Me.Left + 10
            Else
                timer5Phase = 1
            End If
        Else
            If Me.Width < 433 Then
                Me.Left = Me.Left - 5
                Me.Width = Me.Width + 10
            Else
                If Me.Height < 198 Then
                    Me.Top = Me.Top - 5
                    Me.Height = Me.Height + 10
                Else
                    Timer5.Stop()
                End If
            End If
        End If
    End Sub
    'End Timer5

    'Timer6
    Private Sub Bala()
        ' Unlike Bala2, this keeps the form's current size and only drops it from above to the
        ' vertical centre.
        Me.Left = My.Computer.Screen.Bounds.Width \ 2 - Me.Width \ 2
        Me.Top = -Me.Height - 150
        Timer6.Interval = 15
        Timer6.Start()
    End Sub
    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        If Me.Top < My.Computer.Screen.Bounds.Height \ 2 - Me.Height \ 2 Then
            Me.Top = Me.Top + 10
        Else
            Timer6.Stop()
        End If
    End Sub
    'End Timer6

    'Timer7
    Private Sub Payeen()
        Me.Left = My.Computer.Screen.Bounds.Width \ 2 - Me.Width \ 2
        Me.Top = My.Computer.Screen.Bounds.Height + 150
        Timer7.Interval = 15
        Timer7.Start()
    End Sub
    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer7.Tick
        If Me.Top > My.Computer.Screen.Bounds.Height \ 2 - Me.Height \ 2 Then
            Me.Top = Me.Top - 10
        Else
            Timer7.Stop()
        End If
    End Sub
    'End Timer7


    'Timer8
    Private Sub Bala2()
        Me.Height = 100
        Me.Width = 100
        Me.Left = My.Computer.Screen.Bounds.Width \ 2 - Me.Width \ 2
        Me.Top = -Me.Height - 150
        timer8Phase = 0
        Timer8.Interval = 10
        Timer8.Start()
    End Sub
    Private Sub Timer8_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer8.Tick
        If timer8Phase = 0 Then
            ' Height \ 2 - 50 is the centre for a 100-pixel-high form. Growth then runs height
            ' first and width second, the reverse of Timer4 and Timer5.
            If Me.Top < My.Computer.Screen.Bounds.Height \ 2 - 50 Then
                Me.Top = Me.Top + 10
            Else
                timer8Phase = 1
            End If
        Else
            If Me.Height < 198 Then
                Me.Top = Me.Top - 5
                Me.Height = Me.Height + 10
            Else
                If Me.Width < 433 Then
                    Me.Left = Me.Left - 5
                    Me.Width = Me.Width + 10
                Else
                    Timer8.Stop()
                End If
            End If
        End If

    End Sub
    'End Timer8

    'Timer9
    Private Sub Payeen2()
        Me.Height = 100
        Me.Width = 100
        Me.Left = My.Computer.Screen.Bounds.Width \ 2 - Me.Width \ 2
        Me.Top = My.Computer.Screen.Bounds.Height + 150
        timer9Phase = 0
        Timer9.Interval = 10
        Timer9.Start()
    End Sub
    Private Sub Timer9_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer9.Tick
        If timer9Phase = 0 Then
            ' Mirror of Timer8's first phase: the form rises from below until it reaches or passes
            ' that centre line.
            If Me.Top > My.Computer.Screen.Bounds.Height \ 2 - 50 Then
                Me.Top = Me.Top - 10
            Else
                timer9Phase = 1
            End If
        Else
            If Me.Height < 198 Then
                Me.Top = Me.Top - 5
                Me.Height = Me.Height + 10
            Else
                If Me.Width < 433 Then
                    Me.Left = Me.Left - 5
                    Me.Width = Me.Width + 10
                Else
                    Timer9.Stop()
                End If
            End If
        End If
    End Sub
    'End Timer9

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Any state other than RadioButton1 being checked opens Form2. In both branches the next
        ' form is shown before this one closes.
        If RadioButton1.Checked = True Then
            Form1.Show()
            Me.Close()
        Else
            Form2.Show()
            Me.Close()
        End If

    End Sub
End Class
