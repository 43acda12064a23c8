''' <summary>
''' Computes a mass from seven numeric text boxes and shows it; a second button copies that result
''' to the clipboard. The mass is the volumes from Vyuanzhu and Vyuantai for three outer sections,
''' minus the volume for the inner diameter d1 over the full length h, multiplied by 1e-9 and the
''' density p.
''' </summary>
Public Class 厚壁管质量
    Private Sub ButtonHouBiGuanZhiLiang1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHouBiGuanZhiLiang1.Click
        Dim d1, d2, d3, d, h, h1, h2, V, V1, V2, V3, M, p As Double
        ' Inputs are checked in order; the first non-numeric one shows its message and exits,
        ' leaving the result box unchanged.
        If IsNumeric(TextBoxNeiJing1.Text) Then d1 = CDbl(TextBoxNeiJing1.Text) Else MsgBox("请检查数据d1合法性") : Exit Sub
        If IsNumeric(TextBoxXiaoDuanWaiJing1.Text) Then d2 = CDbl(TextBoxXiaoDuanWaiJing1.Text) Else MsgBox("请检查数据d2合法性") : Exit Sub
        If IsNumeric(TextBoxDaDuanWaiJing1.Text) Then d3 = CDbl(TextBoxDaDuanWaiJing1.Text) Else MsgBox("请检查数据d3合法性") : Exit Sub
        If IsNumeric(TextBoxXiaoDuanZhiDuanChangDu1.Text) Then h1 = CDbl(TextBoxXiaoDuanZhiDuanChangDu1.Text) Else MsgBox("请检查数据l1合法性") : Exit Sub
        If IsNumeric(TextBoxZuiDuanChangDu1.Text) Then h2 = CDbl(TextBoxZuiDuanChangDu1.Text) Else MsgBox("请检查数据l2合法性") : Exit Sub
        If IsNumeric(TextBoxZongChangDu1.Text) Then h = CDbl(TextBoxZongChangDu1.Text) Else MsgBox("请检查数据l合法性") : Exit Sub
        If IsNumeric(TextBoxJinShuMiDu1.Text) Then p = CDbl(TextBoxJinShuMiDu1.Text) Else MsgBox("请检查数据ρ合法性") : Exit Sub
        ' d is the length left for the third section, e.g. h=100, h1=30, h2=20 gives d=50.
        d = h - h1 - h2
        V2 = Vyuanzhu(d2, h1)
        V1 = Vyuantai(d2, d3, h2)
        V3 = Vyuanzhu(d3, d)
        V = Vyuanzhu(d1, h)
        ' Example: a net volume of 1,000,000 with p=7850 gives 1,000,000 × 1e-9 × 7850 = 7.85.
        M = (V2 + V1 + V3 - V) * 0.000000001 * p
        ' Format rounds to at most two decimals as a string, which is converted back to Double.
        M = Format(M, "0.##")
        ' Str puts a leading space before non-negative numbers.
        TextBoxHouBiGuanZhiLiang1.Text = Str(M)
    End Sub
    Private Sub ButtonClipboard1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClipboard1.Click
        Try
            ' Clipboard.SetText throws on an empty string, so copying before any calculation
            ' reaches the Catch.
            My.Computer.Clipboard.SetText(TextBoxHouBiGuanZhiLiang1.Text)
            MsgBox("成功复制到剪切板上！")
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
End Class
