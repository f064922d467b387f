''' <summary>
''' Classifies the typed question with a new AIQuestionClassifier on each click and shows a fixed
''' reply for the resulting intent.
''' </summary>
Public Class Frm_QuestionIntent
    Private Async Sub Btn_HowMany_Click(ByVal sender As System.Object, _
              ByVal e As System.EventArgs) Handles Btn_HowMany.Click
        Dim classifier As New AIQuestionClassifier()
        ' The classifier returns an already completed task, so execution continues at once on the
        ' UI thread and can set Txt_Answer directly.
        Dim intent = Await classifier.ClassifyQuestionAsync(Txt_Question.Text)
        Select Case intent
            Case AIQuestionClassifier.QuestionIntent.HowMany
                ' Count logic
                Txt_Answer.Text = "Counting items..."
            Case AIQuestionClassifier.QuestionIntent.ListItems
                Txt_Answer.Text = "Listing items..."
            Case AIQuestionClassifier.QuestionIntent.PrintItems
                Txt_Answer.Text = "Here are all the items: ..."
            ' Unknown lands here, including empty text or text without any keyword.
            Case Else
                Txt_Answer.Text = "Sorry, I didn't understand the question."
        End Select
    End Sub
End Class
