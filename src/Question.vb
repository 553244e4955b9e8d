''' <summary>
''' One question read by Quiz.LoadQuestions: a wrong reply, the correct reply and the question asked.
''' </summary>
Public Class Question
    Public ReadOnly Property WrongReply As String
    Public ReadOnly Property CorrectReply As String
    Public ReadOnly Property Asked As String

    Public Sub New(questionWrongReply As String, questionCorrectReply As String, questionAsked As String)
        WrongReply = questionWrongReply
        CorrectReply = questionCorrectReply
        Asked = questionAsked
    End Sub
End Class
