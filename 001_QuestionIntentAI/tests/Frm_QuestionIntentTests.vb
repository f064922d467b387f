Imports System.Windows.Forms
Imports Xunit

Public Class Frm_QuestionIntentTests

    ''' <summary>
    ''' Runs one question through a fresh form and returns the form's answer text, read before the
    ''' Using block disposes the form; Controls looks controls up by Name among the form's direct
    ''' children.
    ''' </summary>
    Private Shared Function Ask(question As String, button As String) As String
        Using form As New Frm_QuestionIntent()
            ' Shows the form first, since PerformClick does nothing unless the button can be
            ' selected, which requires a visible form.
            form.Show()
            form.Controls("Txt_Question").Text = question
            CType(form.Controls(button), Button).PerformClick()
            Return form.Controls("Txt_Answer").Text
        End Using
    End Function

    ''' <summary>
    ''' Each question is tried once with its own button and once with another button, so every
    ''' button's positive and negative messages are checked.
    ''' </summary>
    <Theory>
    <InlineData("How many apples are there?", "Btn_HowMany", "The question is about how many is requested")>
    <InlineData("List the fruits", "Btn_HowMany", "The question is not about how many.")>
    <InlineData("List the fruits", "Btn_ListItems", "The question is about List items is requested")>
    <InlineData("print them all", "Btn_ListItems", "The question is not about List items.")>
    <InlineData("print them all", "Btn_PrintItems", "The question is about Print items is requested")>
    <InlineData("How many apples?", "Btn_PrintItems", "The question is not about Print items.")>
    Public Sub EachButtonAnswersWhetherTheQuestionIsOfItsKind(question As String, button As String, answer As String)
        Assert.Equal(answer, Ask(question, button))
    End Sub

    <Fact>
    Public Sub BlankQuestionAsksForAQuestion()
        ' A question of only spaces counts as blank, so the prompt appears instead of a
        ' classification.
        Assert.Equal("Please enter a question.", Ask("   ", "Btn_ListItems"))
    End Sub

End Class
