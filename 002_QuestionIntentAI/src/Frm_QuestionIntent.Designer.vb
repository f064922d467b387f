<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Frm_QuestionIntent
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Lbl_Question As Label
    Friend WithEvents Txt_Question As TextBox
    Friend WithEvents Lbl_Answer As Label
    Friend WithEvents Txt_Answer As TextBox
    Friend WithEvents Btn_HowMany As Button
    Friend WithEvents Btn_ListItems As Button
    Friend WithEvents Btn_PrintItems As Button
End Class
