''' <summary>
''' Queues one download through a THUNDERAGENTLib.Agent when Button1 is clicked: a fixed link is
''' added as a task, then committed so the download starts, while the Load handler does nothing.
''' </summary>
Public Class 在线资料库

    Private Sub 在线资料库_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Declare variables
        Dim objAgent As New THUNDERAGENTLib.Agent

        Dim strUrl As String
        Dim strReferer As String
        Dim strFolder As String
        Dim strFileName As String
        Dim strCookie As String

        'Initial variables
        strUrl = "thunder://QUFodHRwOi8vZC53b3JkZG93bi5jbi8yMDA4MDQvu6+5pMnosbjNvLLhICDB47K/vP4ucmFyWlo="
        strReferer = ""
        ' The download folder is the root of drive C, and the referer, file name and cookie are
        ' all passed as empty strings.
        strFolder = "c:\"
        strFileName = ""
        strCookie = ""

        '  //添加下载任务
        objAgent.AddTask(strUrl, strReferer, strFolder, strFileName, strCookie, 1, 0, -1)

        '  //提交下载任务，开始下载
        objAgent.CommitTasks()

        '释放迅雷组件资源
        objAgent = Nothing
    End Sub
End Class
