Public Class AIQuestionClassifier
Public Enum QuestionIntent
        ''' <summary>
        ''' Zero is the enum default; the form treats it as not understood.
        ''' </summary>
        Unknown = 0
        HowMany = 1
        ListItems = 2
        PrintItems = 3
    End Enum

    ''' <summary>
    ''' Classifies a question by its keywords, case-insensitively: "how many" first, then "list",
    ''' then "print"; a question with none of them, or an empty one, is Unknown.
    ''' </summary>
    Public Function ClassifyQuestionAsync(question As String) As Task(Of QuestionIntent)
        Dim text As String = question.ToLowerInvariant()
        Dim intent As QuestionIntent = QuestionIntent.Unknown
        If text.Contains("how many") Then
            intent = QuestionIntent.HowMany
        ElseIf text.Contains("list") Then
            intent = QuestionIntent.ListItems
        ElseIf text.Contains("print") Then
            intent = QuestionIntent.PrintItems
        End If
        Return Task.FromResult(intent)
    End Function
End Class
