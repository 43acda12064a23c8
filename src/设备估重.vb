' A Windows Forms form for estimating equipment weight, one component type at a time. Each
' "DengYu" button reads dimensions and density from text boxes with Val, gets a volume from
' Vyuanzhu or Vkongxinyuanzhu, and writes mass = density × volume × 10^-9 to a result box. The
' matching "TianJia" button then does several things: it appends "mass/description" to
' ListBoxJieGuo, copies the inputs into the trailing blank row of that component's DataTable, adds
' a fresh blank row, increments a counter in row 0 of dt设备基本信息, and recomputes the total in
' TextBoxqiuhe. The flange combo box instead fills DataGridViewGuZhong from accdb with tabulated
' flange masses for one pressure rating. The clear button resets the list, the total, the counters
' and every table back to one blank row.
Partial Public Class 设备估重
    Inherits System.Windows.Forms.Form

    Private Sub ComboBoxSheBeiFaLan_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSheBeiFaLan.SelectedIndexChanged
        Try
            LabelDGShuoMing.Text = "正在读取数据……"
            ' SelectedItem is compared as an object against the six literal ratings, so only these
            ' exact strings load data.
            Select Case ComboBoxSheBeiFaLan.SelectedItem
                Case "0.6MPa"
                    Dim dt As DataTable = accdb.GetDataTable( _
   "SELECT ID, 公称直径（mm）,平面法兰质量,凸面法兰质量,凹面法兰质量,榫面法兰质量,槽面法兰质量 FROM JB_T_4703_2000Table2 WHERE 公称压力（MPa） = 0.6 ORDER BY 公称直径（mm）;")
                    DataGridViewGuZhong.DataSource = dt

                Case "1.0MPa"
                    Dim dt As DataTable = accdb.GetDataTable( _
   "SELECT ID, 公称直径（mm）,平面法兰质量,凸面法兰质量,凹面法兰质量,榫面法兰质量,槽面法兰质量 FROM JB_T_4703_2000Table2 WHERE 公称压力（MPa） = 1.0 ORDER BY 公称直径（mm）;")
                    DataGridViewGuZhong.DataSource = dt

                Case "1.6MPa"
                    Dim dt As DataTable = accdb.GetDataTable( _
   "SELECT ID, 公称直径（mm）,平面法兰质量,凸面法兰质量,凹面法兰质量,榫面法兰质量,槽面法兰质量 FROM JB_T_4703_2000Table2 WHERE 公称压力（MPa） = 1.6 ORDER BY 公称直径（mm）;")
                    DataGridViewGuZhong.DataSource = dt

                Case "2.5MPa"
                    Dim dt As DataTable = accdb.GetDataTable( _
   "SELECT ID, 公称直径（mm）,平面法兰质量,凸面法兰质量,凹面法兰质量,榫面法兰质量,槽面法兰质量 FROM JB_T_4703_2000Table2 WHERE 公称压力（MPa） = 2.5 ORDER BY 公称直径（mm）;")
                    DataGridViewGuZhong.DataSource = dt

                Case "4.0MPa"
                    Dim dt As DataTable = accdb.GetDataTable( _
   "SELECT ID, 公称直径（mm）,平面法兰质量,凸面法兰质量,凹面法兰质量,榫面法兰质量,槽面法兰质量 FROM JB_T_4703_2000Table2 WHERE 公称压力（MPa） = 4.0 ORDER BY 公称直径（mm）;")
                    DataGridViewGuZhong.DataSource = dt

                Case "6.4MPa"
                    Dim dt As DataTable = accdb.GetDataTable( _
   "SELECT ID, 公称直径（mm）,平面法兰质量,凸面法兰质量,凹面法兰质量,榫面法兰质量,槽面法兰质量 FROM JB_T_4703_2000Table2 WHERE 公称压力（MPa） = 6.4 ORDER BY 公称直径（mm）;")
                    DataGridViewGuZhong.DataSource = dt

                ' After the error box, execution still falls through to the label, focus and
                ' freezing steps below. If the grid has no columns, Columns(0) throws and the
                ' catch reports it.
                Case Else
                    MsgBox("出错!")

            End Select
            DataGridViewGuZhong.Focus()
            LabelDGShuoMing.Text = "JB/T4703-20000凸面设备法兰质量/" & ComboBoxSheBeiFaLan.SelectedItem
            ' Freezing the ID and 公称直径 columns keeps them visible while the mass columns scroll
            ' horizontally. The shaded style marks them as key columns.
            FreezeBand(DataGridViewGuZhong.Columns(0))
            FreezeBand(DataGridViewGuZhong.Columns(1))
            ' This is reached only when nothing above threw; on an exception the catch skips it
            ' and SelectFlag keeps its previous value.
            SelectFlag = "设备法兰"
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Shared Sub FreezeBand(ByVal band As DataGridViewBand)
        band.Frozen = True
        Dim style As New DataGridViewCellStyle()
        style.BackColor = Color.WhiteSmoke
        band.DefaultCellStyle = style
    End Sub

    '添加结果到Listbox
    Public Sub TextboxAddToListBox(ByVal TextboxZhiLiang As TextBox, ByVal TextboxShuoMing As TextBox, ByVal ListBox As ListBox)
        Try
            ' IsNumeric is False for an empty box, so an add clicked before any calculation shows
            ' the message and adds nothing.
            If IsNumeric(TextboxZhiLiang.Text) = False Then
                MsgBox("确认非空且全为数字!")
                Exit Sub
            Else
                ListBox.Items.Add(TextboxZhiLiang.Text & "/" & TextboxShuoMing.Text)
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    '删除Listbox项
    Public Sub DelListboxItem(ByVal listbox As ListBox)
        Try
            If listbox.SelectedIndex <> -1 Then
                listbox.Items.RemoveAt(listbox.SelectedIndex)
            Else
                MsgBox("选中删除项！")
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub


    Private Sub ButtonPingFengDengYu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPingFengDengYu.Click
        Try
            Dim D As Double = Val(TextBoxPingFengZhiJing.Text)
            Dim δ As Double = Val(TextBoxPingFengHouDu.Text)
            Dim M As Double = Val(TextBoxPingFengMiDu.Text)
            Dim V As Double = Vyuanzhu(D, δ)
            ' For example, M = 7850 and V = 2e8 gives W = 7850 × 2e8 × 1e-9 = 1570.
            Dim W As Double = M * V * (10 ^ -9)
            ' With ".##" the integer part is dropped when it is zero (0.5 shows as ".5", which
            ' IsNumeric still accepts). A mass that rounds to zero shows as an empty string, and a
            ' later add then rejects it.
            TextBoxPingFengJieGuo.Text = Format(W, ".##")
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub ButtonPingFengTianJia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPingFengTianJia.Click
        Try
            TextboxAddToListBox(TextBoxPingFengJieGuo, TextBoxPingFengShuoMing, ListBoxJieGuo)
            If IsNumeric(TextBoxPingFengJieGuo.Text) = True Then
                ' The table always keeps a blank last row. The inputs are written into it, and a
                ' new blank row is appended so the next add has a target. With zero rows,
                ' Rows(Count - 1) would be Rows(-1) and throw.
                dt设备基本信息.Rows(0).Item("平封头") += 1
                ' The stored dimensions are read from the input boxes at add time, so they match
                ' the result only if the inputs were not edited after the calculation.
                dt平封头.Rows(dt平封头.Rows.Count - 1).Item("说明") = TextBoxPingFengShuoMing.Text
                dt平封头.Rows(dt平封头.Rows.Count - 1).Item("直径D") = TextBoxPingFengZhiJing.Text
                dt平封头.Rows(dt平封头.Rows.Count - 1).Item("厚度δ") = TextBoxPingFengHouDu.Text
                dt平封头.Rows(dt平封头.Rows.Count - 1).Item("密度ρ") = TextBoxPingFengMiDu.Text
                dt平封头.Rows(dt平封头.Rows.Count - 1).Item("质量") = TextBoxPingFengJieGuo.Text
                dt平封头.Rows.Add()
                ListboxJieGuoQiuHe()
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub


    Private Sub ButtonTongTiDengYu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTongTiDengYu.Click
        Try
            Dim D As Double
            Dim D1 As Double
            ' D is the outer diameter, the inner diameter plus both walls. For example, inner 1000
            ' and thickness 10 give D = 1020 and D1 = 1000.
            D = Val(TextBoxTongTiNeiJing.Text) + (Val(TextBoxTongTiHouDu.Text) * 2)
            D1 = Val(TextBoxTongTiNeiJing.Text)
            Dim l As Double = Val(TextBoxTongTiChangDu.Text)
            Dim M As Double = Val(TextBoxTongTiMiDu.Text)
            Dim V As Double = Vkongxinyuanzhu(D, D1, l)
            Dim W As Double = M * V * (10 ^ -9)
            TextBoxTongTiJieGuo.Text = Format(W, ".##")
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub ButtonTongTiTianJia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTongTiTianJia.Click
        Try
            TextboxAddToListBox(TextBoxTongTiJieGuo, TextBoxTongTiShuoMing, ListBoxJieGuo)
            If IsNumeric(TextBoxTongTiJieGuo.Text) = True Then
                dt设备基本信息.Rows(0).Item("筒体") += 1
                dt筒体.Rows(dt筒体.Rows.Count - 1).Item("说明") = TextBoxTongTiShuoMing.Text
                dt筒体.Rows(dt筒体.Rows.Count - 1).Item("内径D") = TextBoxTongTiNeiJing.Text
                dt筒体.Rows(dt筒体.Rows.Count - 1).Item("厚度δ") = TextBoxTongTiHouDu.Text
                dt筒体.Rows(dt筒体.Rows.Count - 1).Item("长度l") = TextBoxTongTiChangDu.Text
                dt筒体.Rows(dt筒体.Rows.Count - 1).Item("密度ρ") = TextBoxTongTiMiDu.Text
                dt筒体.Rows(dt筒体.Rows.Count - 1).Item("质量") = TextBoxTongTiJieGuo.Text
                dt筒体.Rows.Add()
                ListboxJieGuoQiuHe()
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    '累积结果相加
    Public Sub ListboxJieGuoQiuHe()
        Try
            ' With an empty list the total is blanked, so no total of deleted items is left.
            If ListBoxJieGuo.Items.Count = 0 Then
                MsgBox("没有项目可求和！")
                TextBoxqiuhe.Text = ""
                Exit Sub
            Else

                ' sum starts at 0 and accumulates every item. The text box is rewritten on each
                ' pass, so the final value after the loop is the full total.
                Dim sum As Double
                Dim i As Integer
                For i = 0 To ListBoxJieGuo.Items.Count - 1
                    sum += returndouble(ListBoxJieGuo.Items(i))
                    ' Str puts a leading space before non-negative numbers, so 1570 appears as "
                    ' 1570".
                    TextBoxqiuhe.Text = Str(sum)
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub ButtonSheBeiFaLanTianJia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSheBeiFaLanTianJia.Click
        Try
            TextboxAddToListBox(TextBoxSheBeiFaLanJieGuo, TextBoxSheBeiFaLanShuoMing, ListBoxJieGuo)
            If IsNumeric(TextBoxSheBeiFaLanJieGuo.Text) = True Then
                dt设备基本信息.Rows(0).Item("设备法兰") += 1
                dt设备法兰.Rows(dt设备法兰.Rows.Count - 1).Item("说明") = TextBoxSheBeiFaLanShuoMing.Text
                dt设备法兰.Rows(dt设备法兰.Rows.Count - 1).Item("公称直径DN") = TextBoxSheBeiFaLanZhiJing.Text
                dt设备法兰.Rows(dt设备法兰.Rows.Count - 1).Item("压力等级") = ComboBoxSheBeiFaLan.SelectedItem
                dt设备法兰.Rows(dt设备法兰.Rows.Count - 1).Item("质量") = TextBoxSheBeiFaLanJieGuo.Text
                dt设备法兰.Rows.Add()
                ListboxJieGuoQiuHe()
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub ButtonCleanTextbox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCleanTextbox.Click
        Try
            ListBoxJieGuo.Items.Clear()
            TextBoxqiuhe.Text = ""
            ' This resets columns 7 through 19 of row 0, which is 13 columns to match the 13
            ' component tables below. A counter outside this range would survive the reset.
            For i As Integer = 7 To 19 Step 1
                dt设备基本信息.Rows(0).Item(i) = 0
            Next
            '清空数组
            dt筒体.Rows.Clear()
            dt椭圆封头.Rows.Clear()
            dt球形封头.Rows.Clear()
            dt平封头.Rows.Clear()
            dt锥段.Rows.Clear()
            dt管板.Rows.Clear()
            dt换热管.Rows.Clear()
            dt折流板.Rows.Clear()
            dt裙座.Rows.Clear()
            dt设备法兰.Rows.Clear()
            dt鞍式支座.Rows.Clear()
            dt腿式支座.Rows.Clear()
            dt其它附加量.Rows.Clear()

            dt筒体.Rows.Add()
            dt椭圆封头.Rows.Add()
            dt球形封头.Rows.Add()
            dt平封头.Rows.Add()
            dt锥段.Rows.Add()
            dt管板.Rows.Add()
            dt换热管.Rows.Add()
            dt折流板.Rows.Add()
            dt裙座.Rows.Add()
            dt设备法兰.Rows.Add()
            dt鞍式支座.Rows.Add()
            dt腿式支座.Rows.Add()
            dt其它附加量.Rows.Add()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub


    Private Sub ButtonZuiDuanTianJia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonZuiDuanTianJia.Click

        Try
            TextboxAddToListBox(TextBoxZuiDuanJieGuo, TextBoxZuiDuanShuoMing, ListBoxJieGuo)
            If IsNumeric(TextBoxZuiDuanJieGuo.Text) = True Then
                dt设备基本信息.Rows(0).Item("锥段") += 1
                dt锥段.Rows(dt锥段.Rows.Count - 1).Item("说明") = TextBoxZuiDuanShuoMing.Text
                dt锥段.Rows(dt锥段.Rows.Count - 1).Item("小端内径D1") = TextBoxZuiDuanXiaoDuanZhiJing.Text
                dt锥段.Rows(dt锥段.Rows.Count - 1).Item("小端直边l1") = TextBoxZuiDuanXiaoDuanZhiBian.Text
                dt锥段.Rows(dt锥段.Rows.Count - 1).Item("小端厚度δ") = TextBoxZuiDuanXiaoDuanHouDu.Text
                ' Both diameter fields and both straight-edge fields share the names used for the
                ' small end (D1, l1), so the large-end values go to the columns named "大端内径D1" and
                ' "大端直边l1".
                dt锥段.Rows(dt锥段.Rows.Count - 1).Item("大端内径D1") = TextBoxZuiDuanDaDuanZhiJing.Text
                dt锥段.Rows(dt锥段.Rows.Count - 1).Item("大端直边l1") = TextBoxZuiDuanDaDuanZhiBian.Text
                dt锥段.Rows(dt锥段.Rows.Count - 1).Item("大端厚度δ") = TextBoxZuiDuanDaDuanHouDu.Text
                dt锥段.Rows(dt锥段.Rows.Count - 1).Item("锥顶内径d1") = TextBoxZuiDuanZuiDingNeiJing.Text
                dt锥段.Rows(dt锥段.Rows.Count - 1).Item("锥底内径d2") = TextBoxZuiDuanZuiDiNeiJing.Text
                dt锥段.Rows(dt锥段.Rows.Count - 1).Item("锥段厚度δ") = TextBoxZuiDuanZuiDuanHouDu.Text
                dt锥段.Rows(dt锥段.Rows.Count - 1).Item("锥段高度l") = TextBoxZuiDuanZuiDuanGaoDu.Text
                dt锥段.Rows(dt锥段.Rows.Count - 1).Item("密度ρ") = TextBoxZuiDuanMiDu.Text
                dt锥段.Rows(dt锥段.Rows.Count - 1).Item("质量") = TextBoxZuiDuanJieGuo.Text
                dt锥段.Rows.Add()

            End If
            ' Unlike the other add handlers, the total here is recomputed even when the result was
            ' rejected. With an empty list this also shows the no-items message.
            ListboxJieGuoQiuHe()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub


    Private Sub ButtonGuanBanDengYu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGuanBanDengYu.Click
        Try

            Dim D As Double = Val(TextBoxGuanBanZhiJing.Text)
            Dim d1 As Double = Val(TextBoxGuanBanKongJing.Text)
            Dim δ As Double = Val(TextBoxGuanBanHouDu.Text)
            Dim n As Double = Val(TextBoxGuanBanKongShu.Text)
            Dim rou As Double = Val(TextBoxGuanBanMiDu.Text)

            Dim V1 As Double = Vyuanzhu(D, δ)
            ' The hole volume is n times Vyuanzhu at the hole diameter with the same thickness.
            ' For example, n = 100 holes are subtracted from the solid plate volume V1.
            Dim V2 As Double = n * Vyuanzhu(d1, δ)
            Dim V As Double = V1 - V2

            Dim W As Double = V * rou * (10 ^ -9)
            ' "#.##" yields an empty string when W rounds to 0. The check below replaces that with
            ' "0", so the add handler still accepts the result.
            TextBoxGuanBanJieGuo.Text = Format(W, "#.##")
            If TextBoxGuanBanJieGuo.Text = "" Then
                Me.TextBoxGuanBanJieGuo.Text = "0"
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub ButtonGuanBanTianJia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGuanBanTianJia.Click
        Try
            TextboxAddToListBox(TextBoxGuanBanJieGuo, TextBoxGuanBanShuoMing, ListBoxJieGuo)
            If IsNumeric(TextBoxGuanBanJieGuo.Text) = True Then
                dt设备基本信息.Rows(0).Item("管板") += 1
                dt管板.Rows(dt管板.Rows.Count - 1).Item("说明") = TextBoxGuanBanShuoMing.Text
                dt管板.Rows(dt管板.Rows.Count - 1).Item("直径D") = TextBoxGuanBanZhiJing.Text
                dt管板.Rows(dt管板.Rows.Count - 1).Item("厚度δ") = TextBoxGuanBanHouDu.Text
                dt管板.Rows(dt管板.Rows.Count - 1).Item("孔径d") = TextBoxGuanBanKongJing.Text
                dt管板.Rows(dt管板.Rows.Count - 1).Item("孔数n") = TextBoxGuanBanKongShu.Text
                dt管板.Rows(dt管板.Rows.Count - 1).Item("密度ρ") = TextBoxGuanBanMiDu.Text
                dt管板.Rows(dt管板.Rows.Count - 1).Item("质量") = TextBoxGuanBanJieGuo.Text
                dt管板.Rows.Add()
                ListboxJieGuoQiuHe()
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub


    Private Sub ButtonHuanReGuanDengYu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHuanReGuanDengYu.Click
        Try
            Dim D As Double = Val(TextBoxHuanReGuanWaiJing.Text)
            Dim δ As Double = Val(TextBoxHuanReGuanHouDu.Text)
            Dim l As Double = Val(TextBoxHuanReGuanGuanChang.Text)
            Dim n As Double = Val(TextBoxHuanReGuanGuanShu.Text)
            Dim M As Double = Val(TextBoxHuanReGuanMiDu.Text)
            ' The inner diameter is the outer diameter minus both walls. For example, D = 25 and δ
            ' = 2.5 give 20.
            Dim V As Double = Vkongxinyuanzhu(D, (D - (2 * δ)), l)
            ' n scales the single-tube mass to the whole bundle. For example, 100 tubes of 1.2
            ' each give 120.
            Dim W As Double = M * V * n * (10 ^ -9)
            TextBoxHuanReGuanJieGuo.Text = Format(W, ".##")
            ' As with the tube plate, a result that rounds to zero formats as an empty string and
            ' is replaced with "0".
            If TextBoxHuanReGuanJieGuo.Text = "" Then
                Me.TextBoxHuanReGuanJieGuo.Text = "0"
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub ButtonHuanReGuanTianJia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHuanReGuanTianJia.Click
        Try
            TextboxAddToListBox(TextBoxHuanReGuanJieGuo, TextBoxHuanReGuanShuoMing, ListBoxJieGuo)
            ' This is the same pattern as the other add handlers: fill the trailing blank row of
            ' dt换热管, append a new blank row, then recompute the total.
            If IsNumeric(TextBoxHuanReGuanJieGuo.Text) = True Then
                dt设备基本信息.Rows(0).Item("换热管") += 1
                dt换热管.Rows(dt换热管.Rows.Count - 1).Item("说明") = TextBoxHuanReGuanShuoMing.Text
                dt换热管.Rows(dt换热管.Rows.Count - 1).Item("外径D") = TextBoxHuanReGuanWaiJing.Text
                dt换热管.Rows(dt换热管.Rows.Count - 1).Item("厚度δ") = TextBoxHuanReGuanHouDu.Text
                dt换热管.Rows(dt换热管.Rows.Count - 1).Item("管长l") = TextBoxHuanReGuanGuanChang.Text
                dt换热管.Rows(dt换热管.Rows.Count - 1).Item("密度ρ") = TextBoxHuanReGuanMiDu.Text
                dt换热管.Rows(dt换热管.Rows.Count - 1).Item("管数n") = TextBoxHuanReGuanGuanShu.Text
                dt换热管.Rows(dt换热管.Rows.Count - 1).Item("质量") = TextBoxHuanReGuanJieGuo.Text
                dt换热管.Rows.Add()
                ListboxJieGuoQiuHe()
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
End Class
