Public Class Form1

    ''' <summary>
    ''' One move: the mark of the player whose turn Nobat shows goes on the clicked square, which
    ''' is locked, the turn passes to the other player, and then the board is checked.
    ''' </summary>
    Private Sub m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1.Click, m2.Click, m3.Click, m4.Click, m5.Click, m6.Click, m7.Click, m8.Click, m9.Click
        Dim m As PictureBox = sender
        If Nobat.Text = "نوبت x" Then
            m.Image = x.Image
            Nobat.Text = "نوبت o"
        Else
            m.Image = o.Image
            Nobat.Text = "نوبت x"
        End If
        m.Enabled = False
        barresi()
    End Sub

    Private Function khaneha() As PictureBox()
        Return New PictureBox() {m1, m2, m3, m4, m5, m6, m7, m8, m9}
    End Function

    ''' <summary>
    ''' True when one of the eight lines holds the mark p on all three squares. Marks are compared
    ''' by reference with Is, as in Form2.
    ''' </summary>
    Private Function khat(ByVal p As Image) As Boolean
        Return (m1.Image Is p AndAlso m2.Image Is p AndAlso m3.Image Is p) OrElse _
            (m4.Image Is p AndAlso m5.Image Is p AndAlso m6.Image Is p) OrElse _
            (m7.Image Is p AndAlso m8.Image Is p AndAlso m9.Image Is p) OrElse _
            (m1.Image Is p AndAlso m4.Image Is p AndAlso m7.Image Is p) OrElse _
            (m2.Image Is p AndAlso m5.Image Is p AndAlso m8.Image Is p) OrElse _
            (m3.Image Is p AndAlso m6.Image Is p AndAlso m9.Image Is p) OrElse _
            (m1.Image Is p AndAlso m5.Image Is p AndAlso m9.Image Is p) OrElse _
            (m3.Image Is p AndAlso m5.Image Is p AndAlso m7.Image Is p)
    End Function

    ''' <summary>
    ''' Checks X first, then O, as Form2's barresi does: a line shows the message, sets the result
    ''' text and locks the board. A full board with no line is a draw.
    ''' </summary>
    Private Sub barresi()
        If khat(x.Image) Then
            MsgBox("X برنده شد!", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "برنده")
            Nobat.Text = "X برنده شد!"
        ElseIf khat(o.Image) Then
            MsgBox("O برنده شد!", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "برنده")
            Nobat.Text = "O برنده شد!"
        Else
            If Array.TrueForAll(khaneha(), Function(m) m.Image IsNot Nothing) Then
                Nobat.Text = "بدون برنده"
            End If
            Return
        End If

        For Each m As PictureBox In khaneha()
            m.Enabled = False
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        For Each m As PictureBox In khaneha()
            m.Enabled = True
            m.Image = Nothing
        Next
        Nobat.Text = "نوبت x"
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If MsgBox("آیا از بازی خارج می‌شوید؟", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "خروج") = MsgBoxResult.Yes Then
            End
        End If
    End Sub

    ''' <summary>
    ''' As in Form2, a close that does not come through Button3 asks first; No cancels it.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        e.Cancel = MsgBox("آیا از بازی خارج می‌شوید؟", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "خروج") = MsgBoxResult.No
    End Sub
End Class
