<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_QuestionIntent
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Lbl_Question = New Label()
        Txt_Question = New TextBox()
        Lbl_Answer = New Label()
        Txt_Answer = New TextBox()
        Btn_HowMany = New Button()
        Btn_ListItems = New Button()
        Btn_PrintItems = New Button()
        SuspendLayout()
        ' 
        ' Lbl_Question
        ' 
        Lbl_Question.AutoSize = True
        Lbl_Question.Location = New Point(113, 60)
        Lbl_Question.Name = "Lbl_Question"
        Lbl_Question.Size = New Size(84, 25)
        Lbl_Question.TabIndex = 0
        Lbl_Question.Text = "Question"
        ' 
        ' Txt_Question
        ' 
        Txt_Question.Location = New Point(113, 100)
        Txt_Question.Multiline = True
        Txt_Question.Name = "Txt_Question"
        Txt_Question.Size = New Size(337, 46)
        Txt_Question.TabIndex = 1
        ' 
        ' Lbl_Answer
        ' 
        Lbl_Answer.AutoSize = True
        Lbl_Answer.Location = New Point(113, 194)
        Lbl_Answer.Name = "Lbl_Answer"
        Lbl_Answer.Size = New Size(70, 25)
        Lbl_Answer.TabIndex = 2
        Lbl_Answer.Text = "Answer"
        ' 
        ' Txt_Answer
        ' 
        Txt_Answer.Location = New Point(113, 247)
        Txt_Answer.Multiline = True
        Txt_Answer.Name = "Txt_Answer"
        Txt_Answer.ReadOnly = True
        Txt_Answer.Size = New Size(331, 46)
        Txt_Answer.TabIndex = 3
        ' 
        ' Btn_HowMany
        ' 
        Btn_HowMany.Location = New Point(107, 340)
        Btn_HowMany.Name = "Btn_HowMany"
        Btn_HowMany.Size = New Size(112, 34)
        Btn_HowMany.TabIndex = 4
        Btn_HowMany.Text = "How Many"
        Btn_HowMany.UseVisualStyleBackColor = True
        ' 
        ' Btn_ListItems
        ' 
        Btn_ListItems.Location = New Point(261, 340)
        Btn_ListItems.Name = "Btn_ListItems"
        Btn_ListItems.Size = New Size(112, 34)
        Btn_ListItems.TabIndex = 5
        Btn_ListItems.Text = "List Items"
        Btn_ListItems.UseVisualStyleBackColor = True
        ' 
        ' Btn_PrintItems
        ' 
        Btn_PrintItems.Location = New Point(406, 340)
        Btn_PrintItems.Name = "Btn_PrintItems"
        Btn_PrintItems.Size = New Size(112, 34)
        Btn_PrintItems.TabIndex = 6
        Btn_PrintItems.Text = "Print Items"
        Btn_PrintItems.UseVisualStyleBackColor = True
        ' 
        ' Frm_QuestionIntent
        ' 
        AutoScaleDimensions = New SizeF(10F, 25F)
        AutoScaleMode = AutoScaleMode.None
        ClientSize = New Size(800, 450)
        Controls.Add(Btn_PrintItems)
        Controls.Add(Btn_ListItems)
        Controls.Add(Btn_HowMany)
        Controls.Add(Txt_Answer)
        Controls.Add(Lbl_Answer)
        Controls.Add(Txt_Question)
        Controls.Add(Lbl_Question)
        Name = "Frm_QuestionIntent"
        Text = "Question Intent AI"
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents Lbl_Question As Label
    Friend WithEvents Txt_Question As TextBox
    Friend WithEvents Lbl_Answer As Label
    Friend WithEvents Txt_Answer As TextBox
    Friend WithEvents Btn_HowMany As Button
    Friend WithEvents Btn_ListItems As Button
    Friend WithEvents Btn_PrintItems As Button
End Class
