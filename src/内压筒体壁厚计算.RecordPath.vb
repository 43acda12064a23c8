Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Word
Partial Public Class 内压筒体壁厚计算
    Inherits System.Windows.Forms.Form

    ' Empty, not Nothing, until Load names the record: the designer checks a test-type button
    ' before that, and its handler writes through here (Mono cannot pass Nothing to kernel32).
    Dim RecFilePath As String = ""

    ''' <summary>
    ''' Runs on every text change, including each keystroke, so the saved value tracks the box as
    ''' typed.
    ''' </summary>
    Private Sub TextBox21TongTiMingYiHouDu_TextChanged(sender As Object, e As EventArgs) Handles TextBox21TongTiMingYiHouDu.TextChanged
        ' Check or save failures only show a message; the form stays open.
        Try
            Dim x As String
            x = CheckDataInTextBox(Me.TextBox21TongTiMingYiHouDu)
            Writeini("筒体数据", "名义厚度", x, RecFilePath)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
End Class
