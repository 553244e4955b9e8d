' Lets the host fill in a board of six categories with five questions and answers each, plus a
' final topic, question and answer, then save it to the game folder, reload it from the combo box,
' or start play. The text boxes and the shared variables strCat1 to strCat6, strQuestions,
' strAnswers and strFinal are kept in step both ways: updateValues copies boxes into variables
' before saving or starting, and cboOpen_SelectedIndexChanged reads a file into the variables and
' then copies them back into the boxes. A saved game is eight "~"-separated lines: six category
' rows, one row of category names, and one final row. updateCboOpen relists the folder on load and
' after each completed save.
Imports System.IO

Public Class frmInput

    'Exits the program.
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        ' Both other forms are closed first so that neither is left open once this form closes.
        frmQuestion.Close()
        frmPlay.Close()
        Me.Close()
    End Sub

    'Resets text boxes with resetTextBoxes().
    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        resetTextBoxes()
        ' The combo box is cleared here because resetTextBoxes only touches TextBox controls.
        ' Clearing the boxes does not clear the shared variables; they change only on the next
        ' save, start or open.
        cboOpen.Text = ""
    End Sub

    'Resets every text box on the form.
    Public Sub resetTextBoxes()
        ' Only controls placed directly on the form are visited; a text box inside a panel or
        ' group box belongs to that container's Controls and is left as it is.
        For Each ctrl In Me.Controls
            ' TypeName gives the run-time class name, so only plain TextBox controls match, not
            ' classes derived from it.
            If TypeName(ctrl) = "TextBox" Then
                ctrl.Text = ""
            End If
        Next
    End Sub

    'Updates values and moves to frmPlay. Also alerts the user of the game's rules.
    Private Sub btnStart_Click(sender As Object, e As EventArgs) Handles btnStart.Click
        ' The message box is modal, so values are copied and the play form shown only after the
        ' user closes it.
        MsgBox("Assign each contestant the A, G, or L key on the keyboard. After you click on a question, the first person to hit their key will be able to answer. Then simply hit ""Yes"" or ""No"" depending on whether the question is answered correctly. After all of the questions are answered, Final Jeopardy will begin!", MsgBoxStyle.Information, "How To Play")
        ' Must come before frmPlay.Show so the shared variables hold the board as typed at the
        ' moment play starts.
        updateValues()
        frmPlay.Show()
        ' Hiding keeps this form and its text boxes alive, rather than closing them.
        Me.Hide()
    End Sub

    'Assigns the open file combo box.
    Private Sub frmInput_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If the game folder does not exist yet, the list stays empty until the first save creates
        ' it.
        updateCboOpen()
    End Sub

    'Saves the game.
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' The boxes are copied into the variables before the name prompt, so even a cancelled save
        ' refreshes the shared values.
        updateValues()
        Dim strSaveName As String
        ' Cancelling or leaving the prompt blank saves nothing. An existing game with the same
        ' name is overwritten.
        strSaveName = InputBox("What do you want to call this game?", "Enter Name")
        If strSaveName = "" Then
            Exit Sub
        End If
        ' A name holding a character that no file name can hold, such as "/", is refused, so the
        ' game stays in the folder.
        If strSaveName.IndexOfAny(Path.GetInvalidFileNameChars()) >= 0 Then
            MsgBox("""" & strSaveName & """ cannot be used as a file name. Please choose another name.", MsgBoxStyle.Exclamation, "Save Current Game")
            Exit Sub
        End If
        ' The folder is created on the first save, which is also what lets updateCboOpen list
        ' anything.
        If Directory.Exists(strGameFolder) = False Then
            Directory.CreateDirectory(strGameFolder)
        End If
        Dim sw As New StreamWriter(Path.Combine(strGameFolder, strSaveName & ".txt"))

        ' Each category row becomes one line of ten fields: five questions, then five answers. For
        ' example, strQuestions(1, 2) is the third field of the second line, and strAnswers(1, 2)
        ' is its eighth field.
        Dim iCount As Double
        For iCount = 0 To 5
            sw.Write(strQuestions(iCount, 0) & "~")
            sw.Write(strQuestions(iCount, 1) & "~")
            sw.Write(strQuestions(iCount, 2) & "~")
            sw.Write(strQuestions(iCount, 3) & "~")
            sw.Write(strQuestions(iCount, 4) & "~")
            sw.Write(strAnswers(iCount, 0) & "~")
            sw.Write(strAnswers(iCount, 1) & "~")
            sw.Write(strAnswers(iCount, 2) & "~")
            sw.Write(strAnswers(iCount, 3) & "~")
            sw.WriteLine(strAnswers(iCount, 4))
        Next
        ' The seventh line holds the six category names.
        sw.Write(strCat1 & "~")
        sw.Write(strCat2 & "~")
        sw.Write(strCat3 & "~")
        sw.Write(strCat4 & "~")
        sw.Write(strCat5 & "~")
        sw.WriteLine(strCat6)
        ' The eighth line holds the final topic, question and answer, all from row 0 of strFinal.
        sw.Write(strFinal(0, 0) & "~")
        sw.Write(strFinal(0, 1) & "~")
        sw.WriteLine(strFinal(0, 2))
        ' Closing flushes the buffered text to the file.
        sw.Close()
        ' Relisting makes the new or overwritten game selectable at once.
        updateCboOpen()
    End Sub

    'Updates the open file combo box.
    Private Sub updateCboOpen()
        ' With no folder, the list is left exactly as it was.
        If Directory.Exists(strGameFolder) Then
            ' Cleared first so that repeated refreshes do not list the same game twice.
            cboOpen.Items.Clear()
            ' GetFiles lists every file at the top level of the folder, not only ".txt" files. A
            ' file such as "notes.doc" shows as "notes", and choosing it opens only if a
            ' "notes.txt" also exists.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(strGameFolder)
                ' Each game is listed by its file name without the extension, so "Round.1.txt"
                ' gives "Round.1".
                Dim strGameName As String = Path.GetFileNameWithoutExtension(foundFile)
                cboOpen.Items.Add(strGameName)
            Next
        End If
    End Sub

    'Updates the values of all the question and answer variables by assigning the values of the text boxes.
    Private Sub updateValues()
        ' In each box name, the digit after Q or A is the category, giving the row plus one, and
        ' the next digit gives the column plus one. For example, txtQ4300 fills strQuestions(3,
        ' 2).
        strCat1 = txtCat1.Text
        strCat2 = txtCat2.Text
        strCat3 = txtCat3.Text
        strCat4 = txtCat4.Text
        strCat5 = txtCat5.Text
        strCat6 = txtCat6.Text

        strQuestions(0, 0) = txtQ1100.Text
        strQuestions(0, 1) = txtQ1200.Text
        strQuestions(0, 2) = txtQ1300.Text
        strQuestions(0, 3) = txtQ1400.Text
        strQuestions(0, 4) = txtQ1500.Text
        strQuestions(1, 0) = txtQ2100.Text
        strQuestions(1, 1) = txtQ2200.Text
        strQuestions(1, 2) = txtQ2300.Text
        strQuestions(1, 3) = txtQ2400.Text
        strQuestions(1, 4) = txtQ2500.Text
        strQuestions(2, 0) = txtQ3100.Text
        strQuestions(2, 1) = txtQ3200.Text
        strQuestions(2, 2) = txtQ3300.Text
        strQuestions(2, 3) = txtQ3400.Text
        strQuestions(2, 4) = txtQ3500.Text
        strQuestions(3, 0) = txtQ4100.Text
        strQuestions(3, 1) = txtQ4200.Text
        strQuestions(3, 2) = txtQ4300.Text
        strQuestions(3, 3) = txtQ4400.Text
        strQuestions(3, 4) = txtQ4500.Text
        strQuestions(4, 0) = txtQ5100.Text
        strQuestions(4, 1) = txtQ5200.Text
        strQuestions(4, 2) = txtQ5300.Text
        strQuestions(4, 3) = txtQ5400.Text
        strQuestions(4, 4) = txtQ5500.Text
        strQuestions(5, 0) = txtQ6100.Text
        strQuestions(5, 1) = txtQ6200.Text
        strQuestions(5, 2) = txtQ6300.Text
        strQuestions(5, 3) = txtQ6400.Text
        strQuestions(5, 4) = txtQ6500.Text

        strAnswers(0, 0) = txtA1100.Text
        strAnswers(0, 1) = txtA1200.Text
        strAnswers(0, 2) = txtA1300.Text
        strAnswers(0, 3) = txtA1400.Text
        strAnswers(0, 4) = txtA1500.Text
        strAnswers(1, 0) = txtA2100.Text
        strAnswers(1, 1) = txtA2200.Text
        strAnswers(1, 2) = txtA2300.Text
        strAnswers(1, 3) = txtA2400.Text
        strAnswers(1, 4) = txtA2500.Text
        strAnswers(2, 0) = txtA3100.Text
        strAnswers(2, 1) = txtA3200.Text
        strAnswers(2, 2) = txtA3300.Text
        strAnswers(2, 3) = txtA3400.Text
        strAnswers(2, 4) = txtA3500.Text
        strAnswers(3, 0) = txtA4100.Text
        strAnswers(3, 1) = txtA4200.Text
        strAnswers(3, 2) = txtA4300.Text
        strAnswers(3, 3) = txtA4400.Text
        strAnswers(3, 4) = txtA4500.Text
        strAnswers(4, 0) = txtA5100.Text
        strAnswers(4, 1) = txtA5200.Text
        strAnswers(4, 2) = txtA5300.Text
        strAnswers(4, 3) = txtA5400.Text
        strAnswers(4, 4) = txtA5500.Text
        strAnswers(5, 0) = txtA6100.Text
        strAnswers(5, 1) = txtA6200.Text
        strAnswers(5, 2) = txtA6300.Text
        strAnswers(5, 3) = txtA6400.Text
        strAnswers(5, 4) = txtA6500.Text

        ' Only row 0 of strFinal is used; its columns are topic, question and answer, in that
        ' order.
        strFinal(0, 0) = txtFinalTopic.Text
        strFinal(0, 1) = txtFinalQ.Text
        strFinal(0, 2) = txtFinalA.Text
    End Sub

    'Opens a game based upon the selected value in the open file combo box.
    Private Sub cboOpen_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboOpen.SelectedIndexChanged
        ' The path is rebuilt the same way btnSave_Click built it, from the listed name plus
        ' ".txt".
        Dim strOpenFile As String = Path.Combine(strGameFolder, cboOpen.Text & ".txt")
        ' If the file has been removed since the list was built, choosing it does nothing.
        If File.Exists(strOpenFile) Then
            ' TextFieldParser reads one line per ReadFields call and skips blank lines, so a blank
            ' line does not count as a category.
            Dim TextParser As New FileIO.TextFieldParser(strOpenFile)

            TextParser.TextFieldType = FileIO.FieldType.Delimited
            ' The delimiter must match the "~" written by btnSave_Click, or each line would come
            ' back as a single field.
            TextParser.SetDelimiters("~")

            Dim iCount As Double = 0
            Dim currentRow As String()
            ' Exactly six rows are read, in the order they were saved.
            While (iCount < 6)
                ' An error on one row is reported and the loop still moves to the next category.
                ' Fields not yet assigned from that row keep whatever the arrays held before.
                Try
                    ' At the end of the data ReadFields returns Nothing, so indexing it throws and
                    ' the row is reported. A row with fewer than ten fields throws at the first
                    ' missing index, and fields beyond ten are ignored.
                    currentRow = TextParser.ReadFields()
                    strQuestions(iCount, 0) = currentRow(0)
                    strQuestions(iCount, 1) = currentRow(1)
                    strQuestions(iCount, 2) = currentRow(2)
                    strQuestions(iCount, 3) = currentRow(3)
                    strQuestions(iCount, 4) = currentRow(4)
                    strAnswers(iCount, 0) = currentRow(5)
                    strAnswers(iCount, 1) = currentRow(6)
                    strAnswers(iCount, 2) = currentRow(7)
                    strAnswers(iCount, 3) = currentRow(8)
                    strAnswers(iCount, 4) = currentRow(9)
                Catch exc As Exception
                    ' iCount + 1 turns the zero-based row into the category number the user sees,
                    ' so row 2 is reported as "Category 3".
                    MsgBox("Category " & iCount + 1 & " of this game could not be read, so some of its boxes keep what they held before.", MsgBoxStyle.Exclamation, "Open Saved Games")
                End Try
                iCount = iCount + 1
            End While
            ' A missing or short category or final line is reported in the same way, and the file
            ' is still closed.
            Try
                ' This read follows directly after the six category rows, so the names and the
                ' final question are taken from the seventh and eighth lines read.
                currentRow = TextParser.ReadFields()
                strCat1 = currentRow(0)
                strCat2 = currentRow(1)
                strCat3 = currentRow(2)
                strCat4 = currentRow(3)
                strCat5 = currentRow(4)
                strCat6 = currentRow(5)
                currentRow = TextParser.ReadFields()
                strFinal(0, 0) = currentRow(0)
                strFinal(0, 1) = currentRow(1)
                strFinal(0, 2) = currentRow(2)
            Catch exc As Exception
                MsgBox("The category names or the final question of this game could not be read, so some of their boxes keep what they held before.", MsgBoxStyle.Exclamation, "Open Saved Games")
            End Try

            ' The parser is closed before the boxes are filled, and filling runs whether or not
            ' any read failed.
            TextParser.Close()
            ' The boxes are filled from the variables, not from the file. Any field that failed to
            ' load therefore shows the value from the last save, start or open, not any unsaved
            ' text that was in its box.
            txtCat1.Text = strCat1
            txtCat2.Text = strCat2
            txtCat3.Text = strCat3
            txtCat4.Text = strCat4
            txtCat5.Text = strCat5
            txtCat6.Text = strCat6

            txtQ1100.Text = strQuestions(0, 0)
            txtQ1200.Text = strQuestions(0, 1)
            txtQ1300.Text = strQuestions(0, 2)
            txtQ1400.Text = strQuestions(0, 3)
            txtQ1500.Text = strQuestions(0, 4)
            txtQ2100.Text = strQuestions(1, 0)
            txtQ2200.Text = strQuestions(1, 1)
            txtQ2300.Text = strQuestions(1, 2)
            txtQ2400.Text = strQuestions(1, 3)
            txtQ2500.Text = strQuestions(1, 4)
            txtQ3100.Text = strQuestions(2, 0)
            txtQ3200.Text = strQuestions(2, 1)
            txtQ3300.Text = strQuestions(2, 2)
            txtQ3400.Text = strQuestions(2, 3)
            txtQ3500.Text = strQuestions(2, 4)
            txtQ4100.Text = strQuestions(3, 0)
            txtQ4200.Text = strQuestions(3, 1)
            txtQ4300.Text = strQuestions(3, 2)
            txtQ4400.Text = strQuestions(3, 3)
            txtQ4500.Text = strQuestions(3, 4)
            txtQ5100.Text = strQuestions(4, 0)
            txtQ5200.Text = strQuestions(4, 1)
            txtQ5300.Text = strQuestions(4, 2)
            txtQ5400.Text = strQuestions(4, 3)
            txtQ5500.Text = strQuestions(4, 4)
            txtQ6100.Text = strQuestions(5, 0)
            txtQ6200.Text = strQuestions(5, 1)
            txtQ6300.Text = strQuestions(5, 2)
            txtQ6400.Text = strQuestions(5, 3)
            txtQ6500.Text = strQuestions(5, 4)

            txtA1100.Text = strAnswers(0, 0)
            txtA1200.Text = strAnswers(0, 1)
            txtA1300.Text = strAnswers(0, 2)
            txtA1400.Text = strAnswers(0, 3)
            txtA1500.Text = strAnswers(0, 4)
            txtA2100.Text = strAnswers(1, 0)
            txtA2200.Text = strAnswers(1, 1)
            txtA2300.Text = strAnswers(1, 2)
            txtA2400.Text = strAnswers(1, 3)
            txtA2500.Text = strAnswers(1, 4)
            txtA3100.Text = strAnswers(2, 0)
            txtA3200.Text = strAnswers(2, 1)
            txtA3300.Text = strAnswers(2, 2)
            txtA3400.Text = strAnswers(2, 3)
            txtA3500.Text = strAnswers(2, 4)
            txtA4100.Text = strAnswers(3, 0)
            txtA4200.Text = strAnswers(3, 1)
            txtA4300.Text = strAnswers(3, 2)
            txtA4400.Text = strAnswers(3, 3)
            txtA4500.Text = strAnswers(3, 4)
            txtA5100.Text = strAnswers(4, 0)
            txtA5200.Text = strAnswers(4, 1)
            txtA5300.Text = strAnswers(4, 2)
            txtA5400.Text = strAnswers(4, 3)
            txtA5500.Text = strAnswers(4, 4)
            txtA6100.Text = strAnswers(5, 0)
            txtA6200.Text = strAnswers(5, 1)
            txtA6300.Text = strAnswers(5, 2)
            txtA6400.Text = strAnswers(5, 3)
            txtA6500.Text = strAnswers(5, 4)

            ' The final topic, question and answer boxes are filled last, from row 0 of strFinal.
            txtFinalTopic.Text = strFinal(0, 0)
            txtFinalQ.Text = strFinal(0, 1)
            txtFinalA.Text = strFinal(0, 2)

        End If
    End Sub

End Class
