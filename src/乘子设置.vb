Public Class 乘子设置

    ''' <summary>
    ''' Row n holds section 乘子n+1 of data\chengzi and column k its key 值k.
    ''' </summary>
    Private Sub 乘子设置_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i, k As Integer
        DataGridViewChengZi.Rows.Clear()
        For i = 0 To 5
            DataGridViewChengZi.Rows.Add()
            DataGridViewChengZi.Rows(i).HeaderCell.Value = "乘子" & (i + 1)
            For k = 0 To 5
                DataGridViewChengZi.Rows(i).Cells(k).Value = Getini("乘子" & (i + 1), "值" & k, "", Application.StartupPath & "\data\chengzi")
            Next
        Next
    End Sub

    Private Sub ButtonBaoCun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBaoCun.Click
        Dim i, k As Integer
        Dim x As String
        ' Every value is checked before any is written, so a bad entry saves nothing.
        For i = 0 To 5
            For k = 0 To 5
                x = Trim(Convert.ToString(DataGridViewChengZi.Rows(i).Cells(k).Value))
                If x <> "" And Not IsNumeric(x) Then
                    MsgBox("请检查数据合法性！")
                    Exit Sub
                End If
            Next
        Next
        For i = 0 To 5
            For k = 0 To 5
                Writeini("乘子" & (i + 1), "值" & k, Trim(Convert.ToString(DataGridViewChengZi.Rows(i).Cells(k).Value)), Application.StartupPath & "\data\chengzi")
            Next
        Next
        MsgBox("保存成功！再次打开几何组合计算时生效。")
    End Sub
End Class
