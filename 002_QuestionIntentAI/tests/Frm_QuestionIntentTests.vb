Imports System.Windows.Forms
Imports Xunit

Public Class Frm_QuestionIntentTests

    ''' <summary>
    ''' Every row clicks the same button, so this button must tell several intents apart, including
    ''' the fallback for unrecognised questions.
    ''' </summary>
    <Theory>
    <InlineData("How many items are on the list?", "Counting items...")>
    <InlineData("List the fruits", "Listing items...")>
    <InlineData("Print them", "Here are all the items: ...")>
    <InlineData("What is the weather?", "Sorry, I didn't understand the question.")>
    Public Sub HowManyAnswersByTheQuestionsIntent(question As String, answer As String)
        Using form As New Frm_QuestionIntent()
            ' Shown first so PerformClick can raise Click.
            form.Show()
            form.Controls("Txt_Question").Text = question
            CType(form.Controls("Btn_HowMany"), Button).PerformClick()
            Assert.Equal(answer, form.Controls("Txt_Answer").Text)
        End Using
    End Sub

End Class
