Imports System.IO

''' <summary>
''' The forms that hand their result to another program: the mail server (stand-in: stubs/mail,
''' whose log run.sh names in MAIL_LOG), the calculator (xcalc), the browser, and the forum
''' notice.
''' </summary>
Public Class HandOnTests
    Private Shared Function Mail() As String
        Threading.Thread.Sleep(500)
        Return File.ReadAllText(Environment.GetEnvironmentVariable("MAIL_LOG"))
    End Function

    <Fact>
    Public Sub ARecommendationIsMailedToEachAddressWithTheCopyAsBcc()
        Dim form As New 推荐
        form.Show()
        Dim subject As String = "推荐" & Guid.NewGuid().ToString("N")
        form.TextBoxZhuTi.Text = subject
        form.TextBoxShouJianRen1.Text = "friend.one@mail.example"
        form.TextBoxShouJianRen4.Text = "friend.two@mail.example"
        form.TextBoxChaoSong.Text = "copy@mail.example"
        Assert.Equal({"发送成功！"}, Caught(AddressOf form.ButtonSend.PerformClick))
        Dim log As String = Mail()
        Dim mails = log.Split({"---------- MESSAGE FOLLOWS ----------"}, StringSplitOptions.None).Where(Function(text) text.Contains(subject.Substring(2))).ToList()
        Assert.Equal(2, mails.Count)
        Assert.Contains("friend.one@mail.example", mails(0))
        Assert.Contains("friend.two@mail.example", mails(1))
        ' The copy address goes only to the server, as Bcc: never into the mail's headers.
        Assert.All(mails, Sub(text) Assert.DoesNotContain("copy@mail.example", text))
        Dim body As String = Text.Encoding.UTF8.GetString(Convert.FromBase64String(String.Concat(mails(0).Split(ControlChars.Lf).Skip(1).SkipWhile(Function(line) line <> "").Skip(1).TakeWhile(Function(line) line <> "" AndAlso Not line.StartsWith("---")))))
        Assert.Contains(Global.化工设备设计助手.My.Resources.Resources.推荐.Trim().Split(ControlChars.Cr)(0) & "<br />", body)
        form.TextBoxShouJianRen4.Text = "friend.two.mail.example"
        Assert.Equal({"邮件地址格式有误！"}, Caught(AddressOf form.ButtonSend.PerformClick))
    End Sub

    <Fact>
    Public Sub AMessageIsMailedToTheProgramsMailbox()
        Dim form As New 留言
        form.Show()
        Dim subject As String = "Question " & Guid.NewGuid().ToString("N")
        form.TextBoxZhuTi.Text = subject
        form.TextBoxNeiRong.Text = "How is Ad counted?"
        form.TextBoxYouXiang.Text = "user@mail.example"
        Assert.Equal({"发送成功！"}, Caught(AddressOf form.ButtonSend.PerformClick))
        Dim text As String = Mail()
        Assert.Contains(subject, text)
        Assert.Contains("To: share.sender@mail.example" & vbLf & "Subject: " & subject, text)
        form.TextBoxZhuTi.Text = "no address"
        form.TextBoxYouXiang.Text = "user"
        Assert.Equal({"邮件地址格式有误！"}, Caught(AddressOf form.ButtonSend.PerformClick))
        Assert.DoesNotContain("no address", Mail())
    End Sub

    Private Shared Function Calculators() As Process()
        ' Mono names a process by the program's full path.
        Return Process.GetProcesses().Where(Function(running)
                                                Try
                                                    Return running.ProcessName.EndsWith("xcalc")
                                                Catch ended As InvalidOperationException
                                                    ' It ended while the list was read.
                                                    Return False
                                                End Try
                                            End Function).ToArray()
    End Function

    <Fact>
    Public Sub TheCalculatorMenuStartsTheCalculator()
        Dim before As Integer = Calculators().Length
        ' The main window is made but not shown: its Load, and so the use count, do not run.
        Dim main As New 主窗体
        Assert.Empty(Caught(AddressOf main.计算器ToolStripMenuItem.PerformClick))
        For wait As Integer = 1 To 30
            If Calculators().Length > before Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.True(Calculators().Length > before)
        For Each calculator In Calculators()
            calculator.Kill()
        Next
    End Sub

    <Fact>
    Public Sub TheForumAddressGoesToProcessStartAndAFailureIsShown()
        ' Mono finds no route to a browser here (see the README), so the handler's message shows.
        Dim main As New 主窗体
        Dim messages = Caught(AddressOf main.打开CEDA论坛ToolStripMenuItem.PerformClick)
        Assert.Single(messages)
    End Sub

    <Fact>
    Public Sub TheNoticeShowsThePageOfTheMainWindow()
        Dim main As New 主窗体
        main.IsMdiContainer = True
        Dim notice As New 通知
        notice.MdiParent = main
        main.WebBrowser1.Url = New Uri("about:blank")
        notice.Show()
        Assert.Equal(main.WebBrowser1.Url, notice.WebBrowser1.Url)
    End Sub
End Class
