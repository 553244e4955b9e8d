Imports System.Reflection

''' <summary>
''' Each test starts as the program does: no window open, fresh default forms and zero scores. The
''' helpers type a game, answer the message and input boxes, press keys and click tiles.
''' </summary>
Public MustInherit Class GameTest
    Implements IDisposable

    Protected Sub New()
        Dispose()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each frm As Form In Application.OpenForms.Cast(Of Form)().ToList()
            frm.Dispose()
        Next
        Game.Forms.frmInput = Nothing
        Game.Forms.frmPlay = Nothing
        Game.Forms.frmQuestion = Nothing
        Game.Forms.frmFinal = Nothing
        Game.Forms.frmScores = Nothing
        dblP1Score = 0
        dblP2Score = 0
        dblP3Score = 0
        dblRnds = 0
    End Sub

    'Fills every box of the setup window: "Cat3", "Q34" and "A34" for category 3's $400, "Topic", "FinalQ", "FinalA".
    Protected Shared Sub TypeGame()
        Dim frm = Game.Forms.frmInput
        For intCat = 1 To 6
            frm.Controls("txtCat" & intCat).Text = "Cat" & intCat
            For intRow = 1 To 5
                frm.Controls("txtQ" & intCat & intRow & "00").Text = "Q" & intCat & intRow
                frm.Controls("txtA" & intCat & intRow & "00").Text = "A" & intCat & intRow
            Next
        Next
        frm.txtFinalTopic.Text = "Topic"
        frm.txtFinalQ.Text = "FinalQ"
        frm.txtFinalA.Text = "FinalA"
    End Sub

    'Shows the setup window, types a game and starts it, answering the rules box.
    Protected Shared Sub StartGame()
        Game.Forms.frmInput.Show()
        TypeGame()
        Answering(Sub() Game.Forms.frmInput.btnStart.PerformClick())
    End Sub

    'Runs the action; each message or input box that it opens gets reply typed in and OK clicked.
    'Returns the titles of the boxes answered.
    Protected Shared Function Answering(action As Action, Optional reply As String = "") As List(Of String)
        Dim titles As New List(Of String)
        Dim tmr As New Timer With {.Interval = 50}
        AddHandler tmr.Tick,
            Sub()
                For Each dlg In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Assembly IsNot GetType(frmInput).Assembly).ToList()
                    titles.Add(dlg.Text)
                    For Each box In dlg.Controls.OfType(Of TextBox)()
                        box.Text = reply
                    Next
                    Dim ok = dlg.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = "OK")
                    If ok Is Nothing Then dlg.Close() Else ok.PerformClick()
                Next
            End Sub
        tmr.Start()
        Try
            action()
        Finally
            tmr.Dispose()
        End Try
        Return titles
    End Function

    'Presses a key on a form, as a player does on the question window.
    Protected Shared Sub Press(frm As Form, key As Keys)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, {New KeyEventArgs(key)})
    End Sub

    'Clicks a label, as the host does on a tile of the board.
    Protected Shared Sub ClickTile(lbl As Label)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(lbl, {EventArgs.Empty})
    End Sub

    'Picks a tile, buzzes a player in and judges the answer.
    Protected Shared Sub PlayTile(lbl As Label, key As Keys, blnRight As Boolean)
        ClickTile(lbl)
        Press(Game.Forms.frmQuestion, key)
        If blnRight Then Game.Forms.frmQuestion.btnYes.PerformClick() Else Game.Forms.frmQuestion.btnNo.PerformClick()
    End Sub
End Class
