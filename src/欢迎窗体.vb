Public Class 欢迎窗体

    Private Sub 欢迎窗体_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The main window's title names the program and its version.
        LabelHuanYing.Text = "欢迎使用" & vbCrLf & Me.MdiParent.Text
    End Sub
End Class
