''' <summary>
''' Final Jeopardy, shown when the question window of the 30th tile closes: the topic, a wager per
''' player, the final question, then the answer for the host to mark who was right.
''' </summary>
Public Class frmFinal
    Private Sub frmFinal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblTopic.Text = "Final Jeopardy: " & strFinal(0, 0)
    End Sub

    'Takes the three wagers and shows the final question; a wager that is not allowed stops here.
    Private Sub btnWager_Click(sender As Object, e As EventArgs) Handles btnWager.Click
        If checkWager(txtWager1, dblP1Score, 1) AndAlso checkWager(txtWager2, dblP2Score, 2) AndAlso checkWager(txtWager3, dblP3Score, 3) Then
            txtWager1.ReadOnly = True
            txtWager2.ReadOnly = True
            txtWager3.ReadOnly = True
            btnWager.Visible = False
            lblQuestion.Text = strFinal(0, 1)
            pnlQuestion.Visible = True
        End If
    End Sub

    'A wager is a number from 0 up to the player's score, so only 0 when the score is 0 or less.
    Private Function checkWager(txtWager As TextBox, dblScore As Double, intPlayer As Integer) As Boolean
        Dim dblAmount As Double
        If Double.TryParse(txtWager.Text, dblAmount) AndAlso dblAmount >= 0 AndAlso dblAmount <= Math.Max(dblScore, 0) Then
            dblWager(intPlayer - 1) = dblAmount
            Return True
        End If
        MsgBox("Player " & intPlayer & " must wager a number from 0 to " & Math.Max(dblScore, 0) & ".", MsgBoxStyle.Exclamation, "Player " & intPlayer & " Wager")
        Return False
    End Function

    'Shows the answer for the host, with a box to mark each player who answered right.
    Private Sub btnShowAnswer_Click(sender As Object, e As EventArgs) Handles btnShowAnswer.Click
        btnShowAnswer.Visible = False
        lblAnswer.Text = "Answer: " & strFinal(0, 2)
        pnlAnswer.Visible = True
    End Sub

    'A right answer adds the wager and a wrong one subtracts it; then the results. The board is
    'closed so that the next game gets a fresh one.
    Private Sub btnFinish_Click(sender As Object, e As EventArgs) Handles btnFinish.Click
        dblP1Score += If(chkP1.Checked, dblWager(0), -dblWager(0))
        dblP2Score += If(chkP2.Checked, dblWager(1), -dblWager(1))
        dblP3Score += If(chkP3.Checked, dblWager(2), -dblWager(2))
        frmScores.Show()
        frmPlay.Close()
        Me.Close()
    End Sub
End Class
