Public Class 文本预览

    Private Sub ButtonBaoCun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBaoCun.Click
        ' The caller presets the file name; the dialog's FileOk writes the file.
        SaveFileDialog1.ShowDialog()
    End Sub

    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        Try
            My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, RichTextBox1.Text, False)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
End Class
