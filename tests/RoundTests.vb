Imports System.Reflection

''' <summary>The setup window, the board and the question window, as one round is played.</summary>
Public Class RoundTests
    Inherits GameTest

    <Fact>
    Public Sub MyApplicationMakesTheSetupWindowTheMainForm()
        Dim app = Game.Application
        ' OnCreateMainForm is protected, so it is called through reflection, and MainForm is read
        ' with flags that match either access level.
        app.GetType().GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Dim mainForm = app.GetType().GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(app)
        Assert.Same(Game.Forms.frmInput, mainForm)
    End Sub

    <Fact>
    Public Sub StartShowsTheRulesThenTheBoardWithTheCategoriesAndHidesTheSetup()
        Game.Forms.frmInput.Show()
        TypeGame()
        Dim titles = Answering(Sub() Game.Forms.frmInput.btnStart.PerformClick())

        ' Starting opens the rules box, which Answering closes, before the board appears.
        Assert.Contains("How To Play", titles)
        Assert.False(Game.Forms.frmInput.Visible)
        Assert.True(Game.Forms.frmPlay.Visible)
        Dim board = Game.Forms.frmPlay
        Assert.Equal({"Cat1", "Cat2", "Cat3", "Cat4", "Cat5", "Cat6"},
                     {board.lblCat1.Text, board.lblCat2.Text, board.lblCat3.Text, board.lblCat4.Text, board.lblCat5.Text, board.lblCat6.Text})
    End Sub

    <Fact>
    Public Sub ATilePicksItsQuestionAndTheFirstBuzzIsJudged()
        StartGame()
        Dim board = Game.Forms.frmPlay
        ' lbl3400 is category 3's $400 tile, so TypeGame's Q34 and A34 belong to it.
        ClickTile(board.lbl3400)

        Assert.False(board.lbl3400.Enabled)
        ' The tile disables itself and the whole board while the question window is open.
        Assert.False(board.Enabled)
        Dim question = Game.Forms.frmQuestion
        Assert.True(question.Visible)
        Assert.Equal("Q34", question.lblQuestion.Text)
        Assert.Equal("$400", question.lblValue.Text)

        Press(question, Keys.G)
        ' G buzzes Player 2 in first, so the later A is ignored.
        Press(question, Keys.A)
        Assert.Equal("Player 2 answers!", question.lblPlayer.Text)
        Assert.Equal("Answer: A34", question.lblAnswer.Text)
        question.btnYes.PerformClick()

        Assert.Equal(400, dblP2Score)
        Assert.Equal("$400.00", board.lblP2Score.Text)
        Assert.True(board.Enabled)
        Assert.True(question.IsDisposed)

        PlayTile(board.lbl1200, Keys.A, False)
        Assert.Equal(-200, dblP1Score)
        ' A wrong answer subtracts the value, so 0 - 200 gives -200, shown with the minus before
        ' the dollar sign. Player 3's label is rewritten as well.
        Assert.Equal("-$200.00", board.lblP1Score.Text)
        Assert.Equal("$0.00", board.lblP3Score.Text)

        ClickTile(board.lbl6100)
        ' The previous question window was disposed, so the default instance is new and shows the
        ' new tile's question.
        Assert.Equal("Q61", Game.Forms.frmQuestion.lblQuestion.Text)
    End Sub

    <Fact>
    Public Sub WithNobodyBuzzedYesDoesNothingAndClosingGivesTheBoardBack()
        StartGame()
        Dim board = Game.Forms.frmPlay
        ClickTile(board.lbl2300)
        ' PerformClick does nothing on a hidden button, so before anyone buzzes both clicks leave
        ' the window open and the scores unchanged.
        Game.Forms.frmQuestion.btnYes.PerformClick()
        Game.Forms.frmQuestion.btnNo.PerformClick()
        Assert.True(Game.Forms.frmQuestion.Visible)

        ' Closing without a judgement still runs FormClosed, which gives the board back, while the
        ' used tile stays disabled.
        Game.Forms.frmQuestion.Close()
        Assert.True(board.Enabled)
        Assert.False(board.lbl2300.Enabled)
        Assert.Equal({0.0, 0.0, 0.0}, {dblP1Score, dblP2Score, dblP3Score})
    End Sub

    <Fact>
    Public Sub ResetEmptiesEveryBoxAndTheSavedGameList()
        Dim setup = Game.Forms.frmInput
        setup.Show()
        TypeGame()
        ' Text typed into the saved game list must be cleared as well.
        setup.cboOpen.Text = "Round1"
        setup.btnReset.PerformClick()

        Assert.All(setup.Controls.OfType(Of TextBox)(), Sub(box) Assert.Equal("", box.Text))
        Assert.Equal("", setup.cboOpen.Text)
    End Sub

    <Fact>
    Public Sub ExitFromTheSetupClosesIt()
        Game.Forms.frmInput.Show()
        Game.Forms.frmInput.btnExit.PerformClick()
        Assert.Empty(Application.OpenForms)
    End Sub

    <Fact>
    Public Sub ExitFromTheBoardClosesTheBoardAndTheHiddenSetup()
        StartGame()
        ' The setup window is hidden, not closed, after the start, yet Exit on the board must
        ' leave no form open.
        Game.Forms.frmPlay.btnExit.PerformClick()
        Assert.Empty(Application.OpenForms)
    End Sub
End Class
