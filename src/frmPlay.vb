''' <summary>
''' Game board that shows six category names and a grid of clickable point labels. Each label's
''' click handler passes its own method name to playQuestion, which decodes a category digit and a
''' value digit from that name. playQuestion copies the matching question, answer and point value
''' into shared variables, counts the round and disables the chosen label so it cannot be picked
''' twice. The board then disables itself and opens frmQuestion, which can read those shared values;
''' the board stays disabled until other code enables it again.
''' </summary>
Public Class frmPlay
    Private Sub frmPlay_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' strCat1 to strCat6 must already be filled when the board loads, because the labels are
        ' set only here.
        lblCat1.Text = strCat1   ' display category name
        lblCat2.Text = strCat2
        lblCat3.Text = strCat3
        lblCat4.Text = strCat4
        lblCat5.Text = strCat5
        lblCat6.Text = strCat6
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        ' The question and input windows are closed along with the board so none of them stays
        ' open after exit.
        frmQuestion.Close()
        frmInput.Close()
        Me.Close()      ' closes gameboard window
    End Sub

    ''' <summary>
    ''' strName is a handler name such as "lbl2300_Click": "lbl", a category digit, a value digit,
    ''' then "00_Click".
    ''' </summary>
    Private Sub playQuestion(strName As String)
        ' GetChar is 1-based, so positions 4 and 5 are the two digits after "lbl". For
        ' "lbl2300_Click" they are 2 and 3, and subtracting 1 gives array indexes (1, 2) into the
        ' zero-based question table.
        strPassQuestion = strQuestions(Val(GetChar(strName, 4)) - 1, Val(GetChar(strName, 5)) - 1)
        strPassAnswer = strAnswers(Val(GetChar(strName, 4)) - 1, Val(GetChar(strName, 5)) - 1)
        ' Substring is 0-based, so start 4 with length 6 takes "300_Cl" from "lbl2300_Click". Val
        ' stops at the underscore and yields 300. The name must be at least 10 characters long.
        dblPassPts = Val(strName.Substring(4, 6))
        ' The first seven characters, such as "lbl2300", match the label's control name.
        ' Controls.Item finds it by that key; if no such control exists it returns Nothing, and
        ' the Enabled line below throws.
        Dim strLabel As String = strName.Substring(0, 7)
        Dim lbl As Label = CType(Me.Controls.Item(strLabel), Label)
        dblRnds += 1
        ' A disabled label ignores clicks, so each question can be played only once.
        lbl.Enabled = False
        ' Disabling the whole board blocks further picks while the question window is open.
        Me.Enabled = False
        frmQuestion.Show()      ' show question window
    End Sub
    ''' <summary>
    ''' Every handler below decodes its question from its own method name, so renaming one changes
    ''' which question and points it plays, or makes playQuestion fail.
    ''' </summary>
    Private Sub lbl1100_Click(sender As Object, e As EventArgs) Handles lbl1100.Click
        playQuestion(System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub

    Private Sub lbl1200_Click(sender As Object, e As EventArgs) Handles lbl1200.Click
        playQuestion(System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub

    Private Sub lbl1300_Click(sender As Object, e As EventArgs) Handles lbl1300.Click
        playQuestion(System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub

    Private Sub lbl1400_Click(sender As Object, e As EventArgs) Handles lbl1400.Click
        playQuestion(System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub

    Private Sub lbl1500_Click(sender As Object, e As EventArgs) Handles lbl1500.Click
        playQuestion(System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub

    Private Sub lbl2100_Click(sender As Object, e As EventArgs) Handles lbl2100.Click
        playQuestion(System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub

    Private Sub lbl2200_Click(sender As Object, e As EventArgs) Handles lbl2200.Click
        playQuestion(System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub

    Private Sub lbl2300_Click(sender As Object, e As EventArgs) Handles lbl2300.Click
        playQuestion(System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub

    Private Sub lbl2400_Click(sender As Object, e As EventArgs) Handles lbl2400.Click
        playQuestion(System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub

    Private Sub lbl2500_Click(sender As Object, e As EventArgs) Handles lbl2500.Click
        playQuestion(System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub

    Private Sub lbl3100_Click(sender As Object, e As EventArgs) Handles lbl3100.Click
        playQuestion(System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub

    Private Sub lbl3200_Click(sender As Object, e As EventArgs) Handles lbl3200.Click
        playQuestion(System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub

    Private Sub lbl3300_Click(sender As Object, e As EventArgs) Handles lbl3300.Click
        playQuestion(System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub

    Private Sub lbl3400_Click(sender As Object, e As EventArgs) Handles lbl3400.Click
        playQuestion(System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub

    Private Sub lbl3500_Click(sender As Object, e As EventArgs) Handles lbl3500.Click
        playQuestion(System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub

    Private Sub lbl4100_Click(sender As Object, e As EventArgs) Handles lbl4100.Click
        playQuestion(System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub

    Private Sub lbl4200_Click(sender As Object, e As EventArgs) Handles lbl4200.Click
        playQuestion(System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub

    Private Sub lbl4300_Click(sender As Object, e As EventArgs) Handles lbl4300.Click
        playQuestion(System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub

    Private Sub lbl4400_Click(sender As Object, e As EventArgs) Handles lbl4400.Click
        playQuestion(System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub

    Private Sub lbl4500_Click(sender As Object, e As EventArgs) Handles lbl4500.Click
        playQuestion(System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub

    Private Sub lbl5100_Click(sender As Object, e As EventArgs) Handles lbl5100.Click
        playQuestion(System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub

    Private Sub lbl5200_Click(sender As Object, e As EventArgs) Handles lbl5200.Click
        playQuestion(System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub

    Private Sub lbl5300_Click(sender As Object, e As EventArgs) Handles lbl5300.Click
        playQuestion(System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub

    Private Sub lbl5400_Click(sender As Object, e As EventArgs) Handles lbl5400.Click
        playQuestion(System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub

    Private Sub lbl5500_Click(sender As Object, e As EventArgs) Handles lbl5500.Click
        playQuestion(System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub

    Private Sub lbl6100_Click(sender As Object, e As EventArgs) Handles lbl6100.Click
        playQuestion(System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub

    Private Sub lbl6200_Click(sender As Object, e As EventArgs) Handles lbl6200.Click
        playQuestion(System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub

    Private Sub lbl6300_Click(sender As Object, e As EventArgs) Handles lbl6300.Click
        playQuestion(System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub

    Private Sub lbl6400_Click(sender As Object, e As EventArgs) Handles lbl6400.Click
        playQuestion(System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub

    ''' <summary>
    ''' The last handler plays category 6 at its highest value: strQuestions(5, 4) for 500 points.
    ''' </summary>
    Private Sub lbl6500_Click(sender As Object, e As EventArgs) Handles lbl6500.Click
        playQuestion(System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub
End Class
