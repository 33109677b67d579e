''' <summary>
''' Runs a nine-cell noughts-and-crosses game in which each player click places x.Image and the form
''' replies at once with an o.Image move. Each click goes through cl, which runs these steps in
''' order: check for a winner, let O complete a line of its own, otherwise block a line where X has
''' two marks, otherwise pick a random empty cell, then disable the clicked cell and test for a full
''' board. Board state lives in the controls, since a cell's Image reference shows which side owns
''' it. The Nobat text holds the turn, win or no-winner status, and Nobat_TextChanged turns that
''' status into the three score labels. Button1 resets the board but leaves the scores, and both
''' exit paths ask a yes/no question first.
''' </summary>
Public Class Form2

    ''' <summary>
    ''' Each of the nine cell handlers has this shape: flip the turn text first, then let cl play
    ''' both moves. Because cl may afterwards overwrite Nobat with a win or no-winner text, the
    ''' flipped turn text only stays when the game goes on.
    ''' </summary>
    Private Sub m1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1.Click
        ch_nobat()
        cl(m1)
    End Sub

    Private Sub m2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m2.Click
        ch_nobat()
        cl(m2)
    End Sub

    Private Sub m3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m3.Click
        ch_nobat()
        cl(m3)


    End Sub

    Private Sub m4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m4.Click
        ch_nobat()
        cl(m4)

    End Sub

    Private Sub m5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m5.Click
        ch_nobat()
        cl(m5)
    End Sub

    Private Sub m6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m6.Click
        ch_nobat()
        cl(m6)
    End Sub

    Private Sub m7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m7.Click
        ch_nobat()
        cl(m7)

    End Sub

    Private Sub m8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m8.Click
        ch_nobat()
        cl(m8)
    End Sub

    Private Sub m9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m9.Click
        ch_nobat()
        cl(m9)
    End Sub

    ''' <summary>
    ''' Only the x turn text is tested, so the o turn text and any other status text (a win or
    ''' no-winner message) all become the x turn text.
    ''' </summary>
    Private Sub ch_nobat()
        If Nobat.Text = "نوبت x" Then
            Nobat.Text = "نوبت o"
        Else
            Nobat.Text = "نوبت x"
        End If
    End Sub

    ''' <summary>
    ''' Plays one full round for the clicked box m. The player's mark is always x.Image, and the
    ''' computer's o.Image reply is made in the same call. Each later step is guarded by the two win
    ''' texts, so once barresi or the b chain has ended the game, no further O move is made and no
    ''' second win message appears.
    ''' </summary>
    Private Sub cl(ByVal m As PictureBox)
        m.Image = x.Image
        ' Checking before the computer moves means a winning X click ends the game without O
        ' getting a reply.
        barresi()
        If Not Nobat.Text = "X برنده شد!" AndAlso Not Nobat.Text = "O برنده شد!" Then
            ' b123 runs first so that O takes a winning cell when it has one, ahead of blocking X.
            b123()
        End If
        If Not Nobat.Text = "X برنده شد!" AndAlso Not Nobat.Text = "O برنده شد!" Then
            ' Runs only when O could not win. It blocks an X line or, failing that, makes a random
            ' move through shansi.
            c123()
        End If
        If Not Nobat.Text = "X برنده شد!" AndAlso Not Nobat.Text = "O برنده شد!" Then
            ' Re-examines the board after the computer's reply so that any completed line is
            ' reported.
            barresi()
        End If
        ' Disables only the clicked box. The cell O filled is disabled by the code that filled it,
        ' and on a win barresi has already disabled all nine.
        m.Enabled = False
        ' Calls the draw check directly with no sender or event args, which that handler never
        ' reads.
        Button2_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Scans the eight lines (three rows, three columns, two diagonals) for X first and then for O.
    ''' It compares image references with Is, so a cell counts only when it holds the very object in
    ''' x.Image or o.Image. The first matching line shows the message box and writes the win text
    ''' into Nobat, which fires the score update. For example, m3, m5 and m7 all holding x.Image hit
    ''' the last X branch.
    ''' </summary>
    Private Sub barresi()

        If m1.Image Is x.Image AndAlso m2.Image Is x.Image AndAlso m3.Image Is x.Image Then
            MsgBox("X برنده شد!", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "برنده")
            Nobat.Text = "X برنده شد!"
        ElseIf m4.Image Is x.Image AndAlso m5.Image Is x.Image AndAlso m6.Image Is x.Image Then
            MsgBox("X برنده شد!", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "برنده")
            Nobat.Text = "X برنده شد!"

        ElseIf m7.Image Is x.Image AndAlso m8.Image Is x.Image AndAlso m9.Image Is x.Image Then
            MsgBox("X برنده شد!", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "برنده")
            Nobat.Text = "X برنده شد!"


        ElseIf m1.Image Is x.Image AndAlso m4.Image Is x.Image AndAlso m7.Image Is x.Image Then
            MsgBox("X برنده شد!", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "برنده")
            Nobat.Text = "X برنده شد!"


        ElseIf m2.Image Is x.Image AndAlso m5.Image Is x.Image AndAlso m8.Image Is x.Image Then
            MsgBox("X برنده شد!", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "برنده")
            Nobat.Text = "X برنده شد!"

        ElseIf m3.Image Is x.Image AndAlso m6.Image Is x.Image AndAlso m9.Image Is x.Image Then
            MsgBox("X برنده شد!", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "برنده")
            Nobat.Text = "X برنده شد!"


        ElseIf m1.Image Is x.Image AndAlso m5.Image Is x.Image AndAlso m9.Image Is x.Image Then
            MsgBox("X برنده شد!", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "برنده")
            Nobat.Text = "X برنده شد!"


        ElseIf m3.Image Is x.Image AndAlso m5.Image Is x.Image AndAlso m7.Image Is x.Image Then
            MsgBox("X برنده شد!", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "برنده")
            Nobat.Text = "X برنده شد!"

        ElseIf m1.Image Is o.Image AndAlso m2.Image Is o.Image AndAlso m3.Image Is o.Image Then
            MsgBox("O برنده شد!", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "برنده")
            Nobat.Text = "O برنده شد!"


        ElseIf m4.Image Is o.Image AndAlso m5.Image Is o.Image AndAlso m6.Image Is o.Image Then
            MsgBox("O برنده شد!", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "برنده")
            Nobat.Text = "O برنده شد!"

        ElseIf m7.Image Is o.Image AndAlso m8.Image Is o.Image AndAlso m9.Image Is o.Image Then
            MsgBox("O برنده شد!", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "برنده")
            Nobat.Text = "O برنده شد!"


        ElseIf m1.Image Is o.Image AndAlso m4.Image Is o.Image AndAlso m7.Image Is o.Image Then
            MsgBox("O برنده شد!", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "برنده")
            Nobat.Text = "O برنده شد!"


        ElseIf m2.Image Is o.Image AndAlso m5.Image Is o.Image AndAlso m8.Image Is o.Image Then
            MsgBox("O برنده شد!", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "برنده")
            Nobat.Text = "O برنده شد!"

        ElseIf m3.Image Is o.Image AndAlso m6.Image Is o.Image AndAlso m9.Image Is o.Image Then
            MsgBox("O برنده شد!", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "برنده")
            Nobat.Text = "O برنده شد!"

        ElseIf m1.Image Is o.Image AndAlso m5.Image Is o.Image AndAlso m9.Image Is o.Image Then
            MsgBox("O برنده شد!", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "برنده")
            Nobat.Text = "O برنده شد!"


        ElseIf m3.Image Is o.Image AndAlso m5.Image Is o.Image AndAlso m7.Image Is o.Image Then
            MsgBox("O برنده شد!", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "برنده")
            Nobat.Text = "O برنده شد!"
        Else
            ' No line is complete, so it leaves early and the board stays playable.
            Return
        End If


        ' Reached only after a win. All nine cells are disabled so that further clicks cannot
        ' change the finished board.
        m1.Enabled = False
        m2.Enabled = False
        m3.Enabled = False
        m4.Enabled = False
        m5.Enabled = False
        m6.Enabled = False
        m7.Enabled = False
        m8.Enabled = False
        m9.Enabled = False

    End Sub

    ''' <summary>
    ''' Starts the blocking chain c123 to c357, which tries rows, then columns, then diagonals. Each
    ''' link looks for a line with two X marks and an empty third cell, meaning one whose Image is
    ''' the same reference as Isnothing.Image. It puts O there and disables that cell, or else hands
    ''' on to the next line. Only the first such line is blocked in a turn.
    ''' </summary>
    Private Sub c123()


        If m1.Image Is x.Image And m2.Image Is x.Image And m3.Image Is Isnothing.Image Then
            m3.Image = o.Image
            m3.Enabled = False

        ElseIf m1.Image Is x.Image And m3.Image Is x.Image And m2.Image Is Isnothing.Image Then
            m2.Image = o.Image
            m2.Enabled = False

        ElseIf m2.Image Is x.Image And m3.Image Is x.Image And m1.Image Is Isnothing.Image Then
            m1.Image = o.Image
            m1.Enabled = False

        Else
            c456()

        End If

    End Sub

    Private Sub c456()


        If m4.Image Is x.Image And m5.Image Is x.Image And m6.Image Is Isnothing.Image Then
            m6.Image = o.Image
            m6.Enabled = False

        ElseIf m4.Image Is x.Image And m6.Image Is x.Image And m5.Image Is Isnothing.Image Then
            m5.Image = o.Image
            m5.Enabled = False

        ElseIf m5.Image Is x.Image And m6.Image Is x.Image And m4.Image Is Isnothing.Image Then
            m4.Image = o.Image
            m4.Enabled = False

        Else
            c789()

        End If


    End Sub

    Private Sub c789()


        If m7.Image Is x.Image And m8.Image Is x.Image And m9.Image Is Isnothing.Image Then
            m9.Image = o.Image
            m9.Enabled = False


        ElseIf m7.Image Is x.Image And m9.Image Is x.Image And m8.Image Is Isnothing.Image Then
            m8.Image = o.Image
            m8.Enabled = False

        ElseIf m8.Image Is x.Image And m9.Image Is x.Image And m7.Image Is Isnothing.Image Then
            m7.Image = o.Image
            m7.Enabled = False

        Else
            c147()

        End If

    End Sub

    Private Sub c147()


        If m1.Image Is x.Image And m4.Image Is x.Image And m7.Image Is Isnothing.Image Then
            m7.Image = o.Image
            m7.Enabled = False


        ElseIf m1.Image Is x.Image And m7.Image Is x.Image And m4.Image Is Isnothing.Image Then
            m4.Image = o.Image
            m4.Enabled = False


        ElseIf m4.Image Is x.Image And m7.Image Is x.Image And m1.Image Is Isnothing.Image Then
            m1.Image = o.Image
            m1.Enabled = False

        Else
            c258()

        End If


    End Sub

    Private Sub c258()


        If m2.Image Is x.Image And m5.Image Is x.Image AndAlso m8.Image Is Isnothing.Image Then
            m8.Image = o.Image
            m8.Enabled = False


        ElseIf m2.Image Is x.Image And m8.Image Is x.Image And m5.Image Is Isnothing.Image Then
            m5.Image = o.Image
            m5.Enabled = False

        ElseIf m5.Image Is x.Image And m8.Image Is x.Image And m2.Image Is Isnothing.Image Then
            m2.Image = o.Image
            m2.Enabled = False

        Else
            c369()

        End If


    End Sub

    Private Sub c369()
        If m3.Image Is x.Image And m6.Image Is x.Image And m9.Image Is Isnothing.Image Then
            m9.Image = o.Image
            m9.Enabled = False


        ElseIf m3.Image Is x.Image And m9.Image Is x.Image And m6.Image Is Isnothing.Image Then
            m6.Image = o.Image
            m6.Enabled = False

        ElseIf m6.Image Is x.Image And m9.Image Is x.Image And m3.Image Is Isnothing.Image Then
            m3.Image = o.Image
            m3.Enabled = False

        Else
            c159()

        End If

    End Sub

    Private Sub c159()
        If m1.Image Is x.Image And m5.Image Is x.Image And m9.Image Is Isnothing.Image Then
            m9.Image = o.Image
            m9.Enabled = False


        ElseIf m1.Image Is x.Image And m9.Image Is x.Image And m5.Image Is Isnothing.Image Then
            m5.Image = o.Image
            m5.Enabled = False

        ElseIf m5.Image Is x.Image And m9.Image Is x.Image And m1.Image Is Isnothing.Image Then
            m1.Image = o.Image
            m1.Enabled = False

        Else
            c357()

        End If


    End Sub


    Private Sub c357()
        If m3.Image Is x.Image And m5.Image Is x.Image And m7.Image Is Isnothing.Image Then
            m7.Image = o.Image
            m7.Enabled = False


        ElseIf m3.Image Is x.Image And m7.Image Is x.Image And m5.Image Is Isnothing.Image Then
            m5.Image = o.Image
            m5.Enabled = False

        ElseIf m5.Image Is x.Image And m7.Image Is x.Image And m3.Image Is Isnothing.Image Then
            m3.Image = o.Image
            m3.Enabled = False

        Else
            ' No X line needs blocking, so O falls back to a random empty cell.
            shansi()

        End If
    End Sub

    ''' <summary>
    ''' Picks O's move at random. ListBox1 is refilled with the numbers of the empty cells, and a
    ''' random index into it chooses one. That cell gets o.Image and is disabled, and its number is
    ''' then removed from the list. With no empty cell, nothing is placed.
    ''' </summary>
    Private Sub shansi()
        ' Holds the chosen cell number so the matching list entry can be found and removed
        ' afterwards.
        Dim del As Object = Nothing
        ListBox1.Items.Clear()
        If m1.Image Is Isnothing.Image Then
            ListBox1.Items.Add("1")
        End If

        If m2.Image Is Isnothing.Image Then
            ListBox1.Items.Add("2")
        End If

        If m3.Image Is Isnothing.Image Then
            ListBox1.Items.Add("3")
        End If

        If m4.Image Is Isnothing.Image Then
            ListBox1.Items.Add("4")
        End If

        If m5.Image Is Isnothing.Image Then
            ListBox1.Items.Add("5")
        End If

        If m6.Image Is Isnothing.Image Then
            ListBox1.Items.Add("6")
        End If
        If m7.Image Is Isnothing.Image Then
            ListBox1.Items.Add("7")
        End If
        If m8.Image Is Isnothing.Image Then
            ListBox1.Items.Add("8")
        End If
        If m9.Image Is Isnothing.Image Then
            ListBox1.Items.Add("9")
        End If


        Dim length = ListBox1.Items.Count
        ' Rnd returns a value in [0, 1), so number runs from 1 to length. For example, empty cells
        ' 2, 5 and 9 give length 3; Rnd 0.7 gives Int(2.1) = 2, so number is 3 and index 2 holds
        ' "9", which means m9 receives O.
        Dim number = 1 + Int(Rnd() * length)

        ' With a full board length is 0 and reading any item would throw, so the move is skipped.
        If Not length = 0 Then
            ' Val turns the stored text back into a number for the branch below.
            Dim va As Double = Val(ListBox1.Items(number - 1).ToString)
            If va = 1 Then
                del = 1
                m1.Image = o.Image
                m1.Enabled = False
            ElseIf va = 2 Then
                del = 2
                m2.Image = o.Image
                m2.Enabled = False
            ElseIf va = 3 Then
                del = 3
                m3.Image = o.Image
                m3.Enabled = False
            ElseIf va = 4 Then
                del = 4
                m4.Image = o.Image
                m4.Enabled = False
            ElseIf va = 5 Then
                del = 5
                m5.Image = o.Image
                m5.Enabled = False
            ElseIf va = 6 Then
                del = 6
                m6.Image = o.Image
                m6.Enabled = False
            ElseIf va = 7 Then
                del = 7
                m7.Image = o.Image
                m7.Enabled = False
            ElseIf va = 8 Then
                del = 8
                m8.Image = o.Image
                m8.Enabled = False
            ElseIf va = 9 Then
                del = 9
                m9.Image = o.Image
                m9.Enabled = False

            End If

            ' Removes the first entry equal to the chosen number and stops. Return exits at once,
            ' so the loop never goes on with indexes shifted by the removal.
            For i As Integer = 0 To ListBox1.Items.Count - 1

                Dim v As Double = Val(ListBox1.Items(i).ToString)
                Dim b As Double = Val(del)

                If v = b Then
                    ListBox1.Items.RemoveAt(i)
                    Return
                End If

            Next

        End If

    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Seeds Rnd once per run so that shansi's choices differ between runs.
        Randomize()

    End Sub

    ''' <summary>
    ''' Starts the winning chain b123 to b357, which follows the same line order as the blocking
    ''' chain. Each link looks for two O marks and an empty third cell, fills that cell with o.Image
    ''' and calls barresi. Since barresi at the start of cl found no X line, the filled line is
    ''' always reported as an O win, which disables every cell, so the filled cell is not disabled
    ''' here.
    ''' </summary>
    Private Sub b123()


        If m1.Image Is o.Image AndAlso m2.Image Is o.Image AndAlso m3.Image Is Isnothing.Image Then
            m3.Image = o.Image
            barresi()


        ElseIf m1.Image Is o.Image AndAlso m3.Image Is o.Image AndAlso m2.Image Is Isnothing.Image Then
            m2.Image = o.Image
            barresi()

        ElseIf m2.Image Is o.Image AndAlso m3.Image Is o.Image AndAlso m1.Image Is Isnothing.Image Then
            m1.Image = o.Image
            barresi()

        Else
            b456()

        End If


    End Sub

    Private Sub b456()

        If m4.Image Is o.Image AndAlso m5.Image Is o.Image AndAlso m6.Image Is Isnothing.Image Then
            m6.Image = o.Image
            barresi()

        ElseIf m4.Image Is o.Image AndAlso m6.Image Is o.Image AndAlso m5.Image Is Isnothing.Image Then
            m5.Image = o.Image
            barresi()

        ElseIf m5.Image Is o.Image AndAlso m6.Image Is o.Image AndAlso m4.Image Is Isnothing.Image Then
            m4.Image = o.Image
            barresi()

        Else
            b789()

        End If


    End Sub
    Private Sub b789()


        If m7.Image Is o.Image AndAlso m8.Image Is o.Image AndAlso m9.Image Is Isnothing.Image Then
            m9.Image = o.Image
            barresi()

        ElseIf m7.Image Is o.Image AndAlso m9.Image Is o.Image AndAlso m8.Image Is Isnothing.Image Then
            m8.Image = o.Image
            barresi()

        ElseIf m8.Image Is o.Image AndAlso m9.Image Is o.Image AndAlso m7.Image Is Isnothing.Image Then
            m7.Image = o.Image
            barresi()

        Else
            b147()

        End If


    End Sub
    Private Sub b147()

        If m1.Image Is o.Image AndAlso m4.Image Is o.Image AndAlso m7.Image Is Isnothing.Image Then
            m7.Image = o.Image
            barresi()

        ElseIf m1.Image Is o.Image AndAlso m7.Image Is o.Image AndAlso m4.Image Is Isnothing.Image Then
            m4.Image = o.Image
            barresi()

        ElseIf m4.Image Is o.Image AndAlso m7.Image Is o.Image AndAlso m1.Image Is Isnothing.Image Then
            m1.Image = o.Image
            barresi()

        Else
            b258()

        End If


    End Sub
    Private Sub b258()

        If m2.Image Is o.Image AndAlso m5.Image Is o.Image AndAlso m8.Image Is Isnothing.Image Then
            m8.Image = o.Image
            barresi()

        ElseIf m2.Image Is o.Image AndAlso m8.Image Is o.Image AndAlso m5.Image Is Isnothing.Image Then
            m5.Image = o.Image
            barresi()

        ElseIf m5.Image Is o.Image AndAlso m8.Image Is o.Image AndAlso m2.Image Is Isnothing.Image Then
            m2.Image = o.Image
            barresi()

        Else
            b369()

        End If
    End Sub
    Private Sub b369()


        If m3.Image Is o.Image AndAlso m6.Image Is o.Image AndAlso m9.Image Is Isnothing.Image Then
            m9.Image = o.Image
            barresi()

        ElseIf m3.Image Is o.Image AndAlso m9.Image Is o.Image AndAlso m6.Image Is Isnothing.Image Then
            m6.Image = o.Image
            barresi()

        ElseIf m6.Image Is o.Image AndAlso m9.Image Is o.Image AndAlso m3.Image Is Isnothing.Image Then
            m3.Image = o.Image
            barresi()

        Else
            b159()

        End If


    End Sub
    Private Sub b159()

        If m1.Image Is o.Image AndAlso m5.Image Is o.Image AndAlso m9.Image Is Isnothing.Image Then
            m9.Image = o.Image
            barresi()

        ElseIf m1.Image Is o.Image AndAlso m9.Image Is o.Image AndAlso m5.Image Is Isnothing.Image Then
            m5.Image = o.Image
            barresi()

        ElseIf m5.Image Is o.Image AndAlso m9.Image Is o.Image AndAlso m1.Image Is Isnothing.Image Then
            m1.Image = o.Image
            barresi()

        Else
            b357()

        End If


    End Sub


    Private Sub b357()

        If m3.Image Is o.Image AndAlso m5.Image Is o.Image AndAlso m7.Image Is Isnothing.Image Then
            m7.Image = o.Image
            barresi()

        ElseIf m3.Image Is o.Image AndAlso m7.Image Is o.Image AndAlso m5.Image Is Isnothing.Image Then
            m5.Image = o.Image
            barresi()

        ElseIf m5.Image Is o.Image AndAlso m7.Image Is o.Image AndAlso m3.Image Is Isnothing.Image Then
            m3.Image = o.Image
            barresi()

        Else
            ' No line offers O a win. Nobat is unchanged, so cl goes on to the blocking chain.
            Return

        End If

    End Sub

    ''' <summary>
    ''' Reports a draw. When all nine cells hold an image and neither win text is showing, Nobat
    ''' gets the no-winner text, which Nobat_TextChanged then counts.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        If Not (m1.Image Is Nothing) AndAlso Not (m2.Image Is Nothing) AndAlso Not (m3.Image Is Nothing) AndAlso Not (m4.Image Is Nothing) AndAlso Not (m5.Image Is Nothing) AndAlso Not (m6.Image Is Nothing) AndAlso Not (m7.Image Is Nothing) AndAlso Not (m8.Image Is Nothing) AndAlso Not (m9.Image Is Nothing) AndAlso Not Nobat.Text = "X برنده شد!" AndAlso Not Nobat.Text = "O برنده شد!" Then
            Nobat.Text = "بدون برنده"
        End If

    End Sub

    ''' <summary>
    ''' Starts a new game. It re-enables and clears all nine cells, restores the x turn text and
    ''' empties the move list, and it leaves the three score labels as they are.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        m1.Enabled = True
        m2.Enabled = True
        m3.Enabled = True
        m4.Enabled = True
        m5.Enabled = True
        m6.Enabled = True
        m7.Enabled = True
        m8.Enabled = True
        m9.Enabled = True
        m1.Image = Nothing
        m2.Image = Nothing
        m3.Image = Nothing
        m4.Image = Nothing
        m5.Image = Nothing
        m6.Image = Nothing
        m7.Image = Nothing
        m8.Image = Nothing
        m9.Image = Nothing
        Nobat.Text = "نوبت x"
        ListBox1.Items.Clear()

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Dim dlg As MsgBoxResult
        ' Yes ends the whole program at once through End; No leaves the game as it is.
        dlg = MsgBox("آیا از بازی خارج می‌شوید؟", _
                    vbQuestion + MsgBoxStyle.YesNo + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "خروج")
        If dlg = vbYes Then
            End
        End If

    End Sub

    ''' <summary>
    ''' Asks for confirmation on every close request. Answering No sets Cancel, so the form stays
    ''' open.
    ''' </summary>
    Private Sub Form2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Dim response As MsgBoxResult
        Dim msg As String
        msg = "آیا از بازی خارج می‌شوید؟"

        response = MsgBox(msg, _
                    MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "خروج")
        Select Case response
            Case MsgBoxResult.Yes
                e.Cancel = False
            Case MsgBoxResult.No
                e.Cancel = True
        End Select
    End Sub

    ''' <summary>
    ''' Keeps the score: Bord counts X wins, Bakht counts O wins and Tasavi counts no-winner games.
    ''' Val reads the current label text as a number, so an empty or non-numeric label counts as 0
    ''' and becomes 1.
    ''' </summary>
    Private Sub Nobat_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nobat.TextChanged

        If Nobat.Text = "X برنده شد!" Then
            Bord.Text = Val(Bord.Text) + 1
        ElseIf Nobat.Text = "O برنده شد!" Then
            Bakht.Text = Val(Bakht.Text) + 1
        ElseIf Nobat.Text = "بدون برنده" Then
            Tasavi.Text = Val(Tasavi.Text) + 1
        End If

    End Sub

    ''' <summary>
    ''' Shows About_us and starts the fade-in timer handled below.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        My.Forms.About_us.Show()
        Timer1.Start()

    End Sub

    ''' <summary>
    ''' Each tick raises the About_us opacity by 0.035 until it reaches 1, then stops the timer. A
    ''' rise from 0 therefore takes about 29 ticks, because 28 steps reach 0.98.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If My.Forms.About_us.Opacity < 1 Then
            My.Forms.About_us.Opacity = My.Forms.About_us.Opacity + 0.035
        Else
            Timer1.Stop()
        End If

    End Sub


End Class
