''' <summary>Final Jeopardy after the 30th question, the results window and playing again.</summary>
Public Class FinalTests
    Inherits GameTest

    'Plays a typed game up to the close of the 30th question, which Player 1 answers right for $500.
    Private Shared Function PlayToFinal() As frmFinal
        ' The test relies on the tile click bringing dblRnds from 29 to 30, the count at which
        ' frmQuestion's FormClosed shows frmFinal.
        StartGame()
        dblRnds = 29
        PlayTile(Game.Forms.frmPlay.lbl6500, Keys.A, True)
        Return Game.Forms.frmFinal
    End Function

    'Types the wagers and places them; returns the titles of the messages shown.
    Private Shared Function Wager(final As frmFinal, ParamArray wagers As String()) As List(Of String)
        final.txtWager1.Text = wagers(0)
        final.txtWager2.Text = wagers(1)
        final.txtWager3.Text = wagers(2)
        ' The boxes are answered with the empty reply, and each refused wager shows one box titled
        ' for its player.
        Return Answering(Sub() final.btnWager.PerformClick())
    End Function

    <Fact>
    Public Sub TheFinalAfterThe30thQuestionChangesScoresByTheWagersAndShowsTheResults()
        ' With Player 1's $500 from the last tile, the scores before the final are 500, 300 and 0.
        dblP2Score = 300
        Dim final = PlayToFinal()
        Assert.True(final.Visible)
        Assert.Equal("Final Jeopardy: Topic", final.lblTopic.Text)

        ' Every wager lies between 0 and its player's score, so no box opens.
        Assert.Empty(Wager(final, "400", "300", "0"))
        Assert.Equal({400.0, 300.0, 0.0}, dblWager)
        Assert.Equal("FinalQ", final.lblQuestion.Text)
        final.btnShowAnswer.PerformClick()
        Assert.Equal("Answer: FinalA", final.lblAnswer.Text)
        final.chkP2.Checked = True
        ' Only Player 2 is marked right: 500 - 400 = 100, 300 + 300 = 600 and 0 - 0 = 0.
        final.btnFinish.PerformClick()

        Assert.Equal({100.0, 600.0, 0.0}, {dblP1Score, dblP2Score, dblP3Score})
        Assert.True(final.IsDisposed)
        ' Finishing also closes the board, so a later game gets a new default frmPlay.
        Assert.False(Application.OpenForms.OfType(Of frmPlay)().Any())
        Dim results = Game.Forms.frmScores
        Assert.True(results.Visible)
        Assert.Equal("Winner: Player 2!", results.lblWinner.Text)
        Assert.Equal("Second: Player 1", results.lbl2nd.Text)
        Assert.Equal("Third: Player 3", results.lbl3rd.Text)
    End Sub

    <Theory>
    <InlineData("501", "0", "0", 1)>
    <InlineData("500", "ten", "0", 2)>
    <InlineData("500", "0", "1", 3)>
    Public Sub AWagerAboveTheScoreOrNotANumberIsRefused(wager1 As String, wager2 As String, wager3 As String, intRefused As Integer)
        ' The highest allowed wagers become 500, 300 and 0, since a negative score allows only 0.
        dblP2Score = 300
        dblP3Score = -100
        Dim final = PlayToFinal()
        ' checkWager runs in player order joined by AndAlso, so in each case the refused wager
        ' stops the checks and only one box opens.
        Dim titles = Wager(final, wager1, wager2, wager3)

        Assert.Contains("Player " & intRefused & " Wager", titles)
        Assert.False(final.pnlQuestion.Visible)
        Assert.True(final.btnWager.Visible)
        ' A refusal leaves the boxes editable and the button visible, so the same window takes
        ' allowed wagers on a second try.
        Assert.Empty(Wager(final, "500", "300", "0"))
        Assert.True(final.pnlQuestion.Visible)
    End Sub

    <Theory>
    <InlineData(100, 100, 100, "Tie: Player 1, Player 2, & Player 3!", "", "")>
    <InlineData(300, 100, 100, "Winner: Player 1!", "Tie: Player 2 & Player 3!", "")>
    <InlineData(100, 300, 300, "Winners: Player 2 & Player 3!", "Second: Player 1", "")>
    <InlineData(100, 100, 300, "Winner: Player 3!", "Tie: Player 2 & Player 1!", "")>
    <InlineData(300, 300, 100, "Winners: Player 1 & Player 2!", "Second: Player 3!", "")>
    <InlineData(300, 100, 300, "Winners: Player 1 & Player 3!", "Second: Player 2!", "")>
    <InlineData(100, 300, 100, "Winner: Player 2", "Tie: Player 3 & Player 1!", "")>
    <InlineData(200, 300, -100, "Winner: Player 2!", "Second: Player 1", "Third: Player 3")>
    Public Sub TheResultsRankTheThreeScores(p1 As Double, p2 As Double, p3 As Double, winner As String, second As String, third As String)
        dblP1Score = p1
        dblP2Score = p2
        dblP3Score = p3
        Dim results = Game.Forms.frmScores
        ' The scores are set directly, so only the ranking shown by the results window is tested.
        results.Show()

        Assert.Equal(winner, results.lblWinner.Text)
        ' A second or third label that the results window hides counts as empty text.
        Assert.Equal(second, If(results.lbl2nd.Visible, results.lbl2nd.Text, ""))
        Assert.Equal(third, If(results.lbl3rd.Visible, results.lbl3rd.Text, ""))
    End Sub

    <Fact>
    Public Sub PlayAgainWithTheSameSettingsKeepsTheGameAndGivesAFreshBoard()
        PlayToFinal()
        Wager(Game.Forms.frmFinal, "0", "0", "0")
        Game.Forms.frmFinal.btnShowAnswer.PerformClick()
        Game.Forms.frmFinal.btnFinish.PerformClick()
        Game.Forms.frmScores.btnPlaySame.PerformClick()

        Dim setup = Game.Forms.frmInput
        Assert.True(setup.Visible)
        ' The typed questions stay in the setup window while the scores and dblRnds return to 0.
        Assert.Equal("Q34", setup.txtQ3400.Text)
        Assert.Equal({0.0, 0.0, 0.0, 0.0}, {dblP1Score, dblP2Score, dblP3Score, dblRnds})
        Answering(Sub() setup.btnStart.PerformClick())
        Dim board = Game.Forms.frmPlay
        Assert.True(board.Visible)
        ' The old board was closed at the finish, so lbl6500, clicked in the last game, is enabled
        ' again on the new one.
        Assert.True(board.lbl6500.Enabled)
        Assert.Equal("$0.00", board.lblP1Score.Text)
        Assert.Equal("Cat6", board.lblCat6.Text)
    End Sub

    <Fact>
    Public Sub PlayAgainWithDifferentSettingsClearsTheSetup()
        StartGame()
        dblP1Score = 500
        ' dblRnds at 30 stands for a finished game, which the reset must zero along with the
        ' scores.
        dblRnds = 30
        Game.Forms.frmScores.Show()
        Game.Forms.frmScores.btnPlayReset.PerformClick()

        Dim setup = Game.Forms.frmInput
        Assert.True(setup.Visible)
        ' Unlike playing again with the same settings, this empties every text box of the setup
        ' window.
        Assert.All(setup.Controls.OfType(Of TextBox)(), Sub(box) Assert.Equal("", box.Text))
        Assert.Equal({0.0, 0.0, 0.0, 0.0}, {dblP1Score, dblP2Score, dblP3Score, dblRnds})
    End Sub

    <Fact>
    Public Sub ExitFromTheResultsClosesEveryWindow()
        StartGame()
        Game.Forms.frmScores.Show()
        Game.Forms.frmScores.btnExit.PerformClick()
        ' The board from StartGame closes too, so no window is left open.
        Assert.Empty(Application.OpenForms)
    End Sub
End Class
