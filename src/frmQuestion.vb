''' <summary>
''' Question window. frmPlay.playQuestion sets strPassQuestion, strPassAnswer and dblPassPts and
''' disables the board before showing it; closing it gives the board back.
''' </summary>
Public Class frmQuestion
    ' 0 until a player buzzes in, then 1, 2 or 3.
    Private intPlayer As Integer = 0

    Private Sub frmQuestion_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblValue.Text = "$" & dblPassPts
        lblQuestion.Text = strPassQuestion
    End Sub

    'The first of the keys A, G and L buzzes that player in; keys after that do nothing.
    Private Sub frmQuestion_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If intPlayer <> 0 Then
            Exit Sub
        End If
        Select Case e.KeyCode
            Case Keys.A
                intPlayer = 1
            Case Keys.G
                intPlayer = 2
            Case Keys.L
                intPlayer = 3
            Case Else
                Exit Sub
        End Select
        lblPlayer.Text = "Player " & intPlayer & " answers!"
        lblAnswer.Text = "Answer: " & strPassAnswer
        lblAnswer.Visible = True
        btnYes.Visible = True
        btnNo.Visible = True
    End Sub

    Private Sub btnYes_Click(sender As Object, e As EventArgs) Handles btnYes.Click
        judge(dblPassPts)
    End Sub

    Private Sub btnNo_Click(sender As Object, e As EventArgs) Handles btnNo.Click
        judge(-dblPassPts)
    End Sub

    'Adds the points to the player who buzzed in and closes the window. Yes and No show only once a
    'player has buzzed in, so before that they do nothing.
    Private Sub judge(dblPts As Double)
        Select Case intPlayer
            Case 1
                dblP1Score += dblPts
            Case 2
                dblP2Score += dblPts
            Case 3
                dblP3Score += dblPts
        End Select
        Me.Close()
    End Sub

    'Shows the scores on the board and enables it again, however the window is closed. After the
    '30th tile, Final Jeopardy begins.
    Private Sub frmQuestion_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        frmPlay.lblP1Score.Text = dblP1Score.ToString("$0.00", Globalization.CultureInfo.InvariantCulture)
        frmPlay.lblP2Score.Text = dblP2Score.ToString("$0.00", Globalization.CultureInfo.InvariantCulture)
        frmPlay.lblP3Score.Text = dblP3Score.ToString("$0.00", Globalization.CultureInfo.InvariantCulture)
        frmPlay.Enabled = True
        If dblRnds = 30 Then
            frmFinal.Show()
        End If
    End Sub
End Class
