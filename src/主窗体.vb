''' <summary>
''' Acts as the MDI container window for the program's calculators and reference tables. On load it
''' opens the welcome child window. If a network is reported, it starts loading a notice page into
''' the embedded browser and starts Timer1. Each menu handler sets a form's MdiParent to this window
''' and then shows it, using the form's default instance, so a tool opens inside the main frame.
''' Timer1_Tick runs once to decide whether the notice child should appear. Load ends the process
''' when CheckUseCount returns False.
''' </summary>
Public Class 主窗体
    Private Sub 主窗体_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim WelcomeForm As New 欢迎窗体
        WelcomeForm.MdiParent = Me
        WelcomeForm.Show()
        ' The browser and timer start only when a network is reported, so without one Timer1 never
        ' ticks and the notice window is never shown.
        If My.Computer.Network.IsAvailable Then
            NavigateWebBrowser1("http://www.ceda-forum.example/ceda/new.htm")
            Timer1.Start()


        End If

        '对注册码进行检验
        If (Not CheckUseCount()) Then
            ' End stops the whole process immediately, without raising the forms' closing events,
            ' after the user dismisses this message.
            MsgBox("该版本已经过期，请下载新版本！")
            End
        End If

    End Sub






    Private Sub NavigateWebBrowser1(ByVal address As String)
        If String.IsNullOrEmpty(address) Then
            Return
        End If
        If address.Equals("about:blank") Then
            Return
        End If
        If Not address.StartsWith("http://") And _
               Not address.StartsWith("https://") Then
            address = "http://" & address
        End If
        Try
            ' The Uri constructor throws UriFormatException for a string it cannot parse, and that
            ' case returns without navigating.
            WebBrowser1.Navigate(New Uri(address))
        Catch ex As System.UriFormatException
            Return
        End Try
    End Sub
   

  

    ''' <summary>
    ''' Each tool handler below uses this pattern: MdiParent must be set before Show so the form
    ''' opens as a child inside this window rather than as a separate top-level window.
    ''' </summary>
    Private Sub 几何组合ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 几何组合ToolStripMenuItem.Click
        几何组合计算.MdiParent = Me
        几何组合计算.Show()
    End Sub

    Private Sub 隔板槽面积AdToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 隔板槽面积AdToolStripMenuItem.Click
        隔板槽面积计算.MdiParent = Me
        隔板槽面积计算.Show()
    End Sub

    Private Sub 设备估重ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 固定管板换热器ToolStripMenuItem.Click
        设备估重.MdiParent = Me
        设备估重.Show()

    End Sub

    Private Sub 分类记录求和ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 分类记录求和ToolStripMenuItem.Click
        分类记录求和.MdiParent = Me
        分类记录求和.Show()
    End Sub

    Private Sub 内压筒体封头厚度ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 内压筒体封头厚度ToolStripMenuItem.Click
        内压筒体壁厚计算.MdiParent = Me
        内压筒体壁厚计算.Show()
    End Sub

    Private Sub 法兰质量ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 法兰质量ToolStripMenuItem.Click
        法兰质量.MdiParent = Me
        法兰质量.Show()

    End Sub

    Private Sub 计算器ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 计算器ToolStripMenuItem.Click
        Try

            ' Runs the calculator executable from the App folder beside the program's startup
            ' path. If the file is missing or cannot start, the full exception text is shown.
            Shell(Application.StartupPath + "\App\calc.exe", vbNormalFocus)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub 压力容器类别判断ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 压力容器类别判断ToolStripMenuItem.Click
        类别判定.MdiParent = Me
        类别判定.Show()
    End Sub

    Private Sub CEDA共享网盘ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        资源共享.MdiParent = Me
        资源共享.Show()
    End Sub

    Private Sub 推荐CEDA给朋友ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 推荐CEDA给朋友ToolStripMenuItem.Click
        推荐.MdiParent = Me
        推荐.Show()
    End Sub

    Private Sub 打开CEDA论坛ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 打开CEDA论坛ToolStripMenuItem.Click
        Try
            ' Hands the forum address to the shell to open. Any failure is reported with the full
            ' exception text rather than ending the program.
            System.Diagnostics.Process.Start("www.ceda-forum.example/ceda")
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub 给我们邮件ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 给我们邮件ToolStripMenuItem.Click
        留言.MdiParent = Me
        留言.Show()
    End Sub

    Private Sub LabelCloseWeb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        WebBrowser1.Visible = False
    End Sub

    Private Sub 厚壁管质量ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 厚壁管质量ToolStripMenuItem.Click
        厚壁管质量.MdiParent = Me
        厚壁管质量.Show()

    End Sub

    ''' <summary>
    ''' Stopping the timer in Finally makes this a one-shot check, whatever happens. An empty
    ''' DocumentTitle at tick time is taken to mean the page has not produced a title, and the
    ''' notice window is skipped.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            If WebBrowser1.DocumentTitle <> "" Then
                通知.MdiParent = Me
                通知.Anchor = AnchorStyles.Bottom
                通知.Dock = DockStyle.Right
                通知.Show()
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            Timer1.Stop()
        End Try

    End Sub

    Private Sub 化工机械词典ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 化工机械词典ToolStripMenuItem.Click
        化工机械词典.MdiParent = Me
        化工机械词典.Show()
    End Sub

    Private Sub JBT47032000长颈对焊法兰ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JBT47032000长颈对焊法兰ToolStripMenuItem.Click

        JBT4703数据.MdiParent = Me
        JBT4703数据.Show()

    End Sub

    Private Sub GB15098材料许用应力ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GB15098材料许用应力ToolStripMenuItem.Click
        GB150数据.MdiParent = Me
        GB150数据.Show()
    End Sub

    Private Sub 汽包人孔盖厚度ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 汽包人孔盖厚度ToolStripMenuItem.Click
        汽包人孔盖厚度计算.MdiParent = Me
        汽包人孔盖厚度计算.Show()

    End Sub

    ''' <summary>
    ''' This is the handler wired to the shared-resources menu item, and it opens the same
    ''' shared-resources form as the unwired handler above.
    ''' </summary>
    Private Sub CEDA共享网盘ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CEDA共享网盘ToolStripMenuItem1.Click
        资源共享.MdiParent = Me
        资源共享.Show()

    End Sub

    Private Sub 插值计算ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 插值计算ToolStripMenuItem.Click
        插值计算.MdiParent = Me
        插值计算.Show()
    End Sub
End Class
