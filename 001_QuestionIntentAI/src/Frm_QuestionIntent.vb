''' <summary>
''' Lets the user check a typed question against one of three intents: each button passes its intent
''' and two messages to ProcessQuestionAsync, which checks the text box, awaits the classifier's
''' verdict and writes the matching message, or an error, to the answer box.
''' </summary>
Public Class Frm_QuestionIntent

    ''' <summary>
    ''' Created once with the form and reused by every button click.
    ''' </summary>
    Private ReadOnly _classifier As AIQuestionClassifier = New AIQuestionClassifier()

    ' Event handler for the "How Many" button
    Private Async Sub Btn_HowMany_Click(sender As Object, e As EventArgs) Handles Btn_HowMany.Click
        Await ProcessQuestionAsync(
            AIQuestionClassifier.QuestionIntent.HowMany,
            "The question is about how many is requested",
            "The question is not about how many."
        )
    End Sub

    Private Async Sub Btn_ListItems_Click(sender As Object, e As EventArgs) Handles Btn_ListItems.Click
        Await ProcessQuestionAsync(
            AIQuestionClassifier.QuestionIntent.ListItems,
            "The question is about List items is requested",
            "The question is not about List items."
        )
    End Sub

    Private Async Sub Btn_PrintItems_Click(sender As Object, e As EventArgs) Handles Btn_PrintItems.Click
        Await ProcessQuestionAsync(
            AIQuestionClassifier.QuestionIntent.PrintItems,
            "The question is about Print items is requested",
            "The question is not about Print items."
        )
    End Sub

    ' Common method using classifier
    Private Async Function ProcessQuestionAsync(expectedIntent As AIQuestionClassifier.QuestionIntent,
                                                successMessage As String,
                                                failureMessage As String) As Task
        ' Check if the question text box is empty
        If String.IsNullOrWhiteSpace(Txt_Question.Text) Then
            ' Empty or whitespace-only input stops here, so the classifier is never called.
            Txt_Answer.Text = "Please enter a question."
            Return
        End If

        ' Exceptions from classification are shown as text rather than escaping the Async Sub
        ' event handlers.
        Try
            ' Use the classifier to determine the intent of the question
            Dim result As AIQuestionClassifier.QuestionIntent = Await _classifier.ClassifyQuestionAsync(Txt_Question.Text)
            ' Only an exact match counts; for example, ListItems returned after clicking How Many
            ' shows the failure message.
            If result = expectedIntent Then
                Txt_Answer.Text = successMessage
            Else
                Txt_Answer.Text = failureMessage
            End If
        Catch ex As Exception
            ' If there is an error, display the error message
            Txt_Answer.Text = ex.Message
        End Try
    End Function

End Class
