Imports System.IO
Public Class Quiz
#Region "Keep this code"
    Public Shared Function LoadQuestions(fileName As String) As Dictionary(Of String, Dictionary(Of Integer, List(Of Question)))
        ' This Function reads a list of Question data from the file
        ' The data is read into a Dictionary of
        '   Categories, each of which has a 
        '   Dictionary of Values, each of which has a 
        '   List of Questions
        Dim category As String
        Dim value As String
        Dim questionWrongReply As String
        Dim questionCorrectReply As String
        Dim questionAsked As String
        Dim arrList As ArrayList
        Dim objReader As StreamReader
        Dim objCategoryDictionary As Dictionary(Of String, Dictionary _
                              (Of Integer, List(Of Question)))
        Dim objValueDictionary As Dictionary(Of Integer, List(Of Question))
        Dim objQuestionList As List(Of Question)
        Dim objQuestion As Question
        Dim intValue As Integer

        objReader = New StreamReader(fileName)
        objCategoryDictionary = New Dictionary(Of String, _
             Dictionary(Of Integer, List(Of Question)))

        With objReader
            Try
                'Loop through the questions to create a Question object from each line in the file
                While Not .EndOfStream
                    ' Split the text line based on commas into an array
                    arrList = New ArrayList
                    ' A line with fewer than five comma-separated parts makes arrList(4) throw. Parts
                    ' after the fifth are ignored, and a field cannot contain a comma.
                    arrList.AddRange(.ReadLine.Split(","))
                    ' asign array elements to the variables, as indicated by the number of expected fields:
                    category = arrList(0)
                    ' Int32.TryParse accepts surrounding spaces, so " 200" becomes 200.
                    value = arrList(1)
                    questionWrongReply = arrList(2)
                    questionCorrectReply = arrList(3)
                    questionAsked = arrList(4)

                    ' Add to the Category Dictionary, if not already there:
                    If Not objCategoryDictionary.ContainsKey(category) Then
                        ' The category is added before the value is checked, so a line whose value is
                        ' not an integer, such as a header line, still leaves an empty category in the
                        ' result.
                        objCategoryDictionary.Add(category, _
                             New Dictionary(Of Integer, List(Of Question)))
                    End If
                    ' Add to the Dictionary of Values, if value is an integer
                    If Int32.TryParse(value, intValue) Then
                        objValueDictionary = objCategoryDictionary(category)
                        If Not objValueDictionary.ContainsKey(intValue) Then
                            objValueDictionary.Add(intValue, New List(Of Question))
                        End If
                        ' Add the Question to the List of Questions:
                        objQuestionList = objValueDictionary(intValue)
                        objQuestion = New Question(questionWrongReply, questionCorrectReply, questionAsked)
                        ' Lines that repeat a category and value append to the same list, so one slot
                        ' can hold several questions.
                        objQuestionList.Add(objQuestion)
                    End If
                End While
            Finally
                .Close()
            End Try
        End With
        Return objCategoryDictionary
    End Function
#End Region

End Class
