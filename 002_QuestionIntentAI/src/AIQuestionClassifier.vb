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
End Class
