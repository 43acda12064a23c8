Imports System.Net.Mail
Public Class 推荐

    Private Sub 推荐_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The greeting and a resource text fill two separate boxes; the send handler joins them
        ' into one body, greeting first.
        TextBoxZhengWen1.Text = "您好：" & vbCrLf & vbCrLf & "    我是***，有个小软件我觉得不错，和您分享一下，或许您用得到。不用谢我哦！"
        TextBoxZhengWen2.Text = My.Resources.Resources.推荐

        ' This only warns: the form still opens when the network is down, and the send handler
        ' checks again.
        If My.Computer.Network.IsAvailable = False Then
            MsgBox("网络不通，请检查！")
            Exit Sub
        End If
    End Sub
    Private Sub ButtonSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSend.Click
        '增加多个收件人功能
        If My.Computer.Network.IsAvailable = False Then
            MsgBox("网络不通，请检查！")
            Exit Sub
        End If

        Dim I As Integer
        Dim SJR(8) As String '收件人
        Dim ZhengWen1 As String
        Dim ZhengWen2 As String

        ' Line breaks become <br /> because SendMailMessage marks the body as HTML, which would
        ' otherwise run the lines together.
        ZhengWen1 = Replace(TextBoxZhengWen1.Text, vbCrLf, "<br />")
        ZhengWen2 = Replace(TextBoxZhengWen2.Text, vbCrLf, "<br />")

        SJR(0) = Trim(TextBoxShouJianRen1.Text)
        SJR(1) = Trim(TextBoxShouJianRen2.Text)
        SJR(2) = Trim(TextBoxShouJianRen3.Text)
        SJR(3) = Trim(TextBoxShouJianRen4.Text)
        SJR(4) = Trim(TextBoxShouJianRen5.Text)
        SJR(5) = Trim(TextBoxShouJianRen6.Text)
        SJR(6) = Trim(TextBoxShouJianRen7.Text)
        SJR(7) = Trim(TextBoxShouJianRen8.Text)
        SJR(8) = Trim(TextBoxShouJianRen9.Text)

        Try '跟踪异常
            '检查收件人邮箱格式
            For I = 0 To 8
                ' Empty boxes are skipped. The check only needs an "@" somewhere, so "a@" passes
                ' here; full parsing happens later in the MailAddress constructor, and its
                ' exception lands in the Catch below.
                If SJR(I) <> "" Then
                    If InStr(SJR(I), "@") = 0 Then '检查邮箱的标志“@”是否存在，0表示不存在
                        MsgBox("邮件地址格式有误！")
                        Exit Sub
                    End If
                End If
            Next
            If TextBoxChaoSong.Text <> "" Then
                If InStr(TextBoxChaoSong.Text, "@") = 0 Then
                    TextBoxChaoSong.Focus()
                    MsgBox("邮件地址格式有误！")
                    Exit Sub
                End If
            End If
            '检查完毕，开始发送
            For I = 0 To 8
                If SJR(I) <> "" Then
                    ' Each filled box gets its own message. The copy box is passed in the bcc
                    ' position, so that address gets a blind copy once per recipient. If a later
                    ' send throws, the earlier messages are already sent.
                    SendMailMessage("share.sender@mail.example", SJR(I), Trim(TextBoxChaoSong.Text), "", Trim(TextBoxZhuTi.Text), ZhengWen1 & ZhengWen2)
                End If
            Next
            MsgBox("发送成功！")
        Catch ex As Exception
            ' Any failure, whether from address parsing or SMTP, is shown as the full exception
            ' text.
            MsgBox(ex.ToString)
            Exit Sub
        End Try
    End Sub

    Public Shared Sub SendMailMessage(ByVal from As String, ByVal recepient As String, ByVal bcc As String, ByVal cc As String, ByVal subject As String, ByVal body As String)
        '改到QQ邮箱
        Dim message As New MailMessage()

        message.From = New MailAddress(from)
        message.To.Add(New MailAddress(recepient))
        ' Nothing or an empty string skips the Bcc field, and the same holds for cc below.
        If bcc IsNot Nothing And bcc <> String.Empty Then
            message.Bcc.Add(New MailAddress(bcc))
        End If
        If cc IsNot Nothing And cc <> String.Empty Then
            message.CC.Add(New MailAddress(cc))
        End If
        message.Subject = subject
        message.Body = body
        message.IsBodyHtml = True
        message.Priority = MailPriority.Normal

        Dim smtp As New SmtpClient("smtp.qq.com")
        smtp.EnableSsl = True
        smtp.Credentials = New System.Net.NetworkCredential("share.sender@mail.example", "SMTP_PASSWORD_PLACEHOLDER")
        ' Finally releases the message and client even when Send throws; the exception still
        ' reaches the caller.
        Try
            smtp.Send(message)
        Finally
            message.Dispose()
            smtp.Dispose()
        End Try
    End Sub
End Class
