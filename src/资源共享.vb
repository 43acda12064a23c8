''' <summary>
''' Fills the rich text box with a text resource when the form loads, replacing any text it held.
''' </summary>
Public Class 资源共享

    Private Sub 资源共享_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.RichTextBox1.Text = My.Resources.CEDA共享网盘使用公约
    End Sub
End Class
