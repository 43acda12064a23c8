''' <summary>
''' Reads two points and a target x from the text boxes, and shows in TextBoxY what ChaZhi returns
''' for them.
''' </summary>
Public Class 插值计算

    Private Sub ButtonJiSuan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJiSuan.Click
        Dim x1, y1, x2, y2, x As Double
        ' If any of the five boxes is not numeric, a message is shown and TextBoxY keeps its old
        ' text.
        If IsNumeric(TextBoxX1.Text) And IsNumeric(TextBoxY1.Text) And IsNumeric(TextBoxX2.Text) _
               And IsNumeric(TextBoxY2.Text) And IsNumeric(TextBoxX.Text) Then
            x1 = CDbl(TextBoxX1.Text)
            y1 = CDbl(TextBoxY1.Text)
            x2 = CDbl(TextBoxX2.Text)
            y2 = CDbl(TextBoxY2.Text)
            x = CDbl(TextBoxX.Text)
        Else
            MsgBox("请检查数据合法性！")
            Exit Sub
        End If
        ' ChaZhi takes both x values first, then both y values, then the target x.
        TextBoxY.Text = ChaZhi(x1, x2, y1, y2, x)
    End Sub
End Class
