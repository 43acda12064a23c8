Public Class 留言

    Private Sub ButtonSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSend.Click
        If InStr(TextBoxYouXiang.Text, "@") = 0 Then '检查邮箱的标志“@”是否存在，0表示不存在
            TextBoxYouXiang.Focus()
            MsgBox("邮件地址格式有误！")
            Exit Sub
        End If
        Try
            ' Sent to the program's own mailbox, the one 推荐 sends from. The body is HTML, so line
            ' breaks become <br />.
            推荐.SendMailMessage("share.sender@mail.example", "share.sender@mail.example", "", "", Trim(TextBoxZhuTi.Text), _
                Replace(TextBoxNeiRong.Text, vbCrLf, "<br />") & "<br /><br />留言人：" & Trim(TextBoxYouXiang.Text))
            MsgBox("发送成功！")
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
End Class
