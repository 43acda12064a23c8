''' <summary>
''' When the form loads, it fills its rich text box with the text of the same-named project
''' resource.
''' </summary>
Public Class 化工机械词典

    Private Sub 化工机械词典_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.RichTextBox1.Text = My.Resources.化工机械词典
    End Sub
End Class
