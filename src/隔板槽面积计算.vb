Public Class 隔板槽面积计算

    Private Sub ComboBoxBuJu_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxBuJu.SelectedIndexChanged
        ' Each layout's picture is the resource named after it with "Ad" at the end.
        PictureBoxBuJu.Image = My.Resources.ResourceManager.GetObject(ComboBoxBuJu.Text & "Ad")
        ' Only the four-pass layouts have a second lane.
        TextBoxNPie2.Enabled = ComboBoxBuJu.SelectedIndex >= 4
        TextBoxSnPie.Enabled = ComboBoxBuJu.SelectedIndex >= 4
    End Sub

    ''' <summary>
    ''' Ad = n′·p·Sn, plus n″·p·Sn′ for the second lane of four passes. p is the tube spacing along
    ''' the lane: S, √3·S for a rotated triangle, √2·S for a rotated square. For example two passes,
    ''' triangle, n′ = 10, S = 32 and Sn = 44 give 14080 mm².
    ''' </summary>
    Private Sub ButtonJiSuan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJiSuan.Click
        Dim n1, n2, S, Sn, SnPie, p, Ad As Double
        If ComboBoxBuJu.SelectedIndex = -1 Then
            MsgBox("请选择排列方式！")
            Exit Sub
        End If
        If IsNumeric(TextBoxNPie1.Text) And IsNumeric(TextBoxS.Text) And IsNumeric(TextBoxSn.Text) Then
            n1 = CDbl(TextBoxNPie1.Text)
            S = CDbl(TextBoxS.Text)
            Sn = CDbl(TextBoxSn.Text)
        Else
            MsgBox("请检查数据合法性！")
            Exit Sub
        End If
        If ComboBoxBuJu.Text.Contains("转角三角形") Then
            p = Math.Sqrt(3) * S
        ElseIf ComboBoxBuJu.Text.Contains("转角正方形") Then
            p = Math.Sqrt(2) * S
        Else
            p = S
        End If
        Ad = n1 * p * Sn
        If ComboBoxBuJu.SelectedIndex >= 4 Then
            If IsNumeric(TextBoxNPie2.Text) And IsNumeric(TextBoxSnPie.Text) Then
                n2 = CDbl(TextBoxNPie2.Text)
                SnPie = CDbl(TextBoxSnPie.Text)
            Else
                MsgBox("请检查数据合法性！")
                Exit Sub
            End If
            Ad = Ad + n2 * p * SnPie
        End If
        TextBoxAd.Text = Format(Ad, "0.##")
    End Sub
End Class
