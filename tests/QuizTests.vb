''' <summary>Quiz.LoadQuestions on small comma-separated files.</summary>
Public Class QuizTests
    Private Shared Function Load(ParamArray lines As String()) As Dictionary(Of String, Dictionary(Of Integer, List(Of Question)))
        Dim strFile = Path.GetTempFileName()
        ' The file is deleted in Finally, so it is removed even when LoadQuestions throws.
        File.WriteAllLines(strFile, lines)
        Try
            Return Quiz.LoadQuestions(strFile)
        Finally
            File.Delete(strFile)
        End Try
    End Function

    <Fact>
    Public Sub LinesBecomeCategoriesValuesAndQuestions()
        Dim quiz = Load("Category,Value,Wrong,Right,Question",
                        "Rivers,100,Rhine,Nile,Longest river?",
                        "Rivers,100,Amazon,Danube,Through Vienna?",
                        "Rivers, 200,Thames,Seine,Through Paris?")

        ' The header line is read like any other, giving a category named Category with no values.
        Assert.Empty(quiz("Category"))
        Dim rivers = quiz("Rivers")
        ' The leading space in " 200" still parses to 200, and the two 100 lines stay in file
        ' order under one value.
        Assert.Equal({100, 200}, rivers.Keys)
        Assert.Equal(2, rivers(100).Count)
        Dim second = rivers(100)(1)
        Assert.Equal({"Amazon", "Danube", "Through Vienna?"}, {second.WrongReply, second.CorrectReply, second.Asked})
    End Sub

    <Fact>
    Public Sub ALineWithFewerThanFiveFieldsThrows()
        ' A four-field line throws an ArgumentOutOfRangeException or an exception derived from it.
        Assert.ThrowsAny(Of ArgumentOutOfRangeException)(Sub() Load("Rivers,100,Rhine,Nile"))
    End Sub
End Class
