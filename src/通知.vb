Public Class 通知

    Private Sub 通知_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Shows the notice page that the main window has loaded.
        WebBrowser1.Url = CType(Me.MdiParent, 主窗体).WebBrowser1.Url
    End Sub
End Class
