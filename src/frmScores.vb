''' <summary>
''' Results screen. It reads the three player scores when it loads, so they must hold the final
''' values before this form is shown.
''' </summary>
Public Class frmScores
    Private Sub frmScores_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'If score is tied for all three players, the 2nd & 3rd place labels do not show
        If dblP3Score = dblP2Score And dblP2Score = dblP1Score Then
            ' When all three tie, the chain below falls through to the Else, which only rewrites
            ' the hidden lbl2nd, so this tie text stays.
            lbl3rd.Visible = False
            lbl2nd.Visible = False
            lblWinner.Text = "Tie: Player 1, Player 2, & Player 3!"
        End If

        'If Player 3 and 2 have the same amount, they share a place, so the 3rd place is invisible
        If dblP3Score = dblP2Score And dblP3Score < dblP1Score Then
            lbl3rd.Visible = False
            lbl2nd.Text = "Tie: Player 2 & Player 3!"
            lblWinner.Text = "Winner: Player 1!"
        ElseIf dblP3Score = dblP2Score And dblP3Score > dblP1Score Then
            lbl3rd.Visible = False
            lbl2nd.Text = "Second: Player 1"
            lblWinner.Text = "Winners: Player 2 & Player 3!"
            'Same thing for the other players
        ElseIf dblP1Score = dblP2Score And dblP1Score < dblP3Score Then
            lbl3rd.Visible = False
            lbl2nd.Text = "Tie: Player 2 & Player 1!"
            lblWinner.Text = "Winner: Player 3!"
        ElseIf dblP1Score = dblP2Score And dblP1Score > dblP3Score Then
            lbl3rd.Visible = False
            lbl2nd.Text = "Second: Player 3!"
            lblWinner.Text = "Winners: Player 1 & Player 2!"
        ElseIf dblP1Score = dblP3Score And dblP1Score > dblP2Score Then
            lbl3rd.Visible = False
            lbl2nd.Text = "Second: Player 2!"
            lblWinner.Text = "Winners: Player 1 & Player 3!"
        ElseIf dblP1Score = dblP3Score And dblP1Score < dblP2Score Then
            lbl3rd.Visible = False
            lbl2nd.Text = "Tie: Player 3 & Player 1!"
            lblWinner.Text = "Winner: Player 2"
            'If each player has a different score, they get first, second, & third place
        Else
            ' Apart from the all-tie case, scores here all differ, so each block sets exactly one
            ' of the three labels and together they fill all three.
            If dblP1Score > dblP2Score And dblP1Score > dblP3Score Then
                lblWinner.Text = "Winner: Player 1!"
            ElseIf dblP1Score < dblP2Score And dblP1Score < dblP3Score Then
                lbl3rd.Text = "Third: Player 1"
            Else
                lbl2nd.Text = "Second: Player 1"
            End If


            If dblP2Score > dblP1Score And dblP2Score > dblP3Score Then
                lblWinner.Text = "Winner: Player 2!"
            ElseIf dblP2Score < dblP1Score And dblP2Score < dblP3Score Then
                lbl3rd.Text = "Third: Player 2"
            Else
                lbl2nd.Text = "Second: Player 2"
            End If

            If dblP3Score > dblP1Score And dblP3Score > dblP2Score Then
                lblWinner.Text = "Winner: Player 3!"
            ElseIf dblP3Score < dblP1Score And dblP3Score < dblP2Score Then
                lbl3rd.Text = "Third: Player 3"
            Else
                lbl2nd.Text = "Second: Player 3"
            End If
        End If
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        'End Game Button
        Application.Exit()
    End Sub

    Private Sub btnPlayReset_Click(sender As Object, e As EventArgs) Handles btnPlayReset.Click
        'This will open the Input form that will ask name numbers all over again
        frmInput.Show()
        'Restore all the variables to their original state
        dblP1Score = 0
        dblP2Score = 0
        dblP3Score = 0
        dblRnds = 0
        frmInput.resetTextBoxes()
        Me.Close()
    End Sub

    Private Sub btnPlaySame_Click(sender As Object, e As EventArgs) Handles btnPlaySame.Click
        'This will reopen the board along with the same Player names and setting.
        'This means all the Questions will be Reset so people can play with another group without having to re-enter names or number of players
        frmInput.Show()
        ' Only scores and rounds are cleared; unlike btnPlayReset, frmInput's text boxes are not
        ' reset, so the same names carry over.
        dblP1Score = 0
        dblP2Score = 0
        dblP3Score = 0
        dblRnds = 0
        Me.Close()
    End Sub
End Class
