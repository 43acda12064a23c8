' Computes the mass of baffles, a nozzle with a cone wall, and a skirt from numbers typed into
' text boxes, and records these and support or other items into a summary list and per-kind
' DataTables. Each calculation button reads its inputs with Val, so blank or non-numeric text
' counts as zero, and writes the result with at most two decimals. Each add button first passes
' the result and its note to TextboxAddToListBox. When the result is numeric, it then raises a
' count in row 0 of dt设备基本信息, fills the last row of the matching detail table, appends a fresh
' blank row and calls ListboxJieGuoQiuHe. Leaving any header text box copies all seven header
' fields into that same row 0. Shell density and inner diameter are pushed into other sections'
' boxes as they are typed.
Option Explicit On 
Partial Public Class 设备估重
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Row 0 holds the header fields and, per item kind, a count that each add handler raises by
    ''' one. Every handler here reads or writes Rows(0), so the table must already have that row, or
    ''' the handler ends in the Catch message box.
    ''' </summary>
    Private dt设备基本信息 As DataTable
    ''' <summary>
    ''' This table and the next three are filled through their last row, which the add handlers
    ''' treat as a blank slot: they write the fields into it, then append a new empty row for the
    ''' next item. An empty table makes Rows.Count - 1 equal -1, and the write throws.
    ''' </summary>
    Private dt折流板 As DataTable
    Private dt裙座 As DataTable
    Private dt鞍式支座 As DataTable
    Private dt腿式支座 As DataTable
    Private dt其它附加量 As DataTable

#Region "窗体控件"

    ''' <summary>
    ''' Read as the factor fai in the baffle mass; if it is left blank, Val gives 0 and the mass
    ''' comes out 0.
    ''' </summary>
    Friend WithEvents TextBoxZhiLiuBanXiShu As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxZuiDuanZuiDiNeiJing As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxZuiDuanZuiDingNeiJing As System.Windows.Forms.TextBox
    Friend WithEvents ButtonDatagridSize As System.Windows.Forms.Button

#End Region
    ''' <summary>
    ''' Multiplies the factor, the density, the Vyuanzhu result for D and δ, the plate count and
    ''' 10^-9. Because Val turns empty text into 0, any blank box gives a mass of 0 rather than an
    ''' error. A mass of 0.456 is shown as ".46", since the ".##" pattern keeps at most two decimals
    ''' and no leading zero.
    ''' </summary>
    Private Sub ButtonZhiLiuBanDengYu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonZhiLiuBanDengYu.Click
        Try
            Dim D, delta, ro, n, fai, w As Double
            D = Val(TextBoxZhiLiuBanZhiJing.Text)
            delta = Val(TextBoxZhiLiuBanHouDu.Text)
            ro = Val(TextBoxZhiLiuBanMiDu.Text)
            n = Val(TextBoxZhiLiuBanBanShu.Text)
            fai = Val(TextBoxZhiLiuBanXiShu.Text)
            w = fai * ro * Vyuanzhu(D, delta) * n * 10 ^ -9
            TextBoxZhiLiuBanJieGuo.Text = Format(w, ".##")
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Adds three masses that share one density: two hollow cylinders and a cone wall. Unlike the
    ''' baffle and skirt calculations, no correction factor is applied here.
    ''' </summary>
    Private Sub ButtonZuiDuanDengYu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonZuiDuanDengYu.Click
        Try
            ' d and δ1 give the inner and outer diameter of the middle section, l1 its length.
            Dim d, D1, delta1, l1 As Double  '分别是顶盖短管中间段的直径、长度、厚度、和文档中数据
            Dim D2, l2 As Double  '顶盖短管接弯头部分（文档中所说的小段）的直径、根数
            Dim H, ro As Double
            Dim D3, delta3 As Double '椭圆形锥体小端的直径、壁厚
            d = Val(TextBoxZuiDuanXiaoDuanZhiJing.Text)
            l1 = Val(TextBoxZuiDuanXiaoDuanZhiBian.Text)
            delta1 = Val(TextBoxZuiDuanXiaoDuanHouDu.Text)
            D2 = Val(TextBoxZuiDuanDaDuanZhiJing.Text)
            l2 = Val(TextBoxZuiDuanDaDuanZhiBian.Text)
            Dim delta2 As Double = Val(TextBoxZuiDuanDaDuanHouDu.Text)
            Dim D4 As Double '椭圆锥体大端直径，（文档中所指）
            D3 = Val(TextBoxZuiDuanZuiDiNeiJing.Text)
            D4 = Val(TextBoxZuiDuanZuiDingNeiJing.Text)
            delta3 = Val(TextBoxZuiDuanZuiDuanHouDu.Text)
            H = Val(TextBoxZuiDuanZuiDuanGaoDu.Text)
            ro = Val(TextBoxZuiDuanMiDu.Text)

            Dim V1, V2, V3 As Double '分别是顶盖短管的中间直径段，快速接头连接块中心孔体积，椭圆形锥体的体积

            ' The outer diameter is the inner diameter plus two walls: d = 50 and δ1 = 5 give 60.
            V1 = ro * Vkongxinyuanzhu(d + 2 * delta1, d, l1) * 10 ^ -9
            ' This uses the same outer/inner rule as V1, with D2, δ2 and l2.
            V2 = ro * Vkongxinyuanzhu(D2 + 2 * delta2, D2, l2) * 10 ^ -9
            ' Syuantaicemianji gets the inner diameters plus half a wall on each side, which are
            ' the mid-wall diameters: D3 = 400 and δ3 = 8 give 408. Its result times δ3 serves as
            ' the wall volume before the density and the 10^-9 scale are applied.
            V3 = ro * Syuantaicemianji(D3 + delta3, D4 + delta3, H) * delta3 * 10 ^ -9
            Dim w As Double
            w = V1 + V2 + V3
            TextBoxZuiDuanJieGuo.Text = Format(w, ".##")
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' The skirt is treated as a hollow cylinder. With an inner diameter of 1000 and a thickness of
    ''' 10, D1 is 1020 and Vkongxinyuanzhu gets (1020, 1000, H). The inner diameter box is also
    ''' refilled whenever the shell inner diameter changes.
    ''' </summary>
    Private Sub ButtonQunZuoDengYu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonQunZuoDengYu.Click
        Try
            Dim D1, D, H, ro, xishu, w As Double
            D1 = Val(TextBoxQunZuoNeiJing.Text) + 2 * Val(TextBoxQunZuoHouDu.Text)  '裙座的外径
            D = Val(TextBoxQunZuoNeiJing.Text)  '裙座的内径
            H = Val(TextBoxQunZuoGaoDu.Text)
            ro = Val(TextBoxQunZuoMiDu.Text)    '密度
            xishu = Val(TextBoxQunZuoXiShu.Text)    '修正系数
            w = xishu * ro * Vkongxinyuanzhu(D1, D, H) * 10 ^ -9
            TextBoxQunZuoJieGuo.Text = Format(w, ".##")
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' The list entry is made first. The numeric check then guards the table writes, so a
    ''' non-numeric result never raises the count or uses up the blank row. The table stores the
    ''' text-box strings as typed, not the numbers Val parsed.
    ''' </summary>
    Private Sub ButtonQunZuoTianJia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonQunZuoTianJia.Click
        Try
            TextboxAddToListBox(TextBoxQunZuoJieGuo, TextBoxQunZuoShuoMing, ListBoxJieGuo)
            If IsNumeric(TextBoxQunZuoJieGuo.Text) = True Then
                dt设备基本信息.Rows(0).Item("裙座") = dt设备基本信息.Rows(0).Item("裙座") + 1
                dt裙座.Rows(dt裙座.Rows.Count - 1).Item("说明") = TextBoxQunZuoShuoMing.Text
                dt裙座.Rows(dt裙座.Rows.Count - 1).Item("内径D") = TextBoxQunZuoNeiJing.Text
                dt裙座.Rows(dt裙座.Rows.Count - 1).Item("厚度δ") = TextBoxQunZuoHouDu.Text
                dt裙座.Rows(dt裙座.Rows.Count - 1).Item("高度h") = TextBoxQunZuoGaoDu.Text
                dt裙座.Rows(dt裙座.Rows.Count - 1).Item("密度ρ") = TextBoxQunZuoMiDu.Text
                dt裙座.Rows(dt裙座.Rows.Count - 1).Item("系数") = TextBoxQunZuoXiShu.Text
                dt裙座.Rows(dt裙座.Rows.Count - 1).Item("质量") = TextBoxQunZuoJieGuo.Text
                ' Appending after filling keeps a blank row at the end for the next add. Without
                ' this, the next add would overwrite this item.
                dt裙座.Rows.Add()
                ListboxJieGuoQiuHe()
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the skirt add, but the mass is taken as typed in TextBoxAnZuoJieGuo, and the
    ''' type is stored as the combo box's SelectedItem object.
    ''' </summary>
    Private Sub ButtonAnZuoTianJia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAnZuoTianJia.Click
        Try
            TextboxAddToListBox(TextBoxAnZuoJieGuo, TextBoxAnZuoShuoMing, ListBoxJieGuo)
            If IsNumeric(TextBoxAnZuoJieGuo.Text) = True Then
                dt设备基本信息.Rows(0).Item("鞍式支座") = dt设备基本信息.Rows(0).Item("鞍式支座") + 1
                dt鞍式支座.Rows(dt鞍式支座.Rows.Count - 1).Item("说明") = TextBoxAnZuoShuoMing.Text
                dt鞍式支座.Rows(dt鞍式支座.Rows.Count - 1).Item("公称直径DN") = TextBoxAnZuoZhiJing.Text
                dt鞍式支座.Rows(dt鞍式支座.Rows.Count - 1).Item("型式") = ComboBoxAnZuo.SelectedItem
                dt鞍式支座.Rows(dt鞍式支座.Rows.Count - 1).Item("质量") = TextBoxAnZuoJieGuo.Text
                dt鞍式支座.Rows.Add()
            End If
            ' Unlike the other add handlers, the re-sum runs outside the If, so it also happens
            ' when the result text is not numeric.
            ListboxJieGuoQiuHe()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the saddle add for the leg supports and takes the type from ComboBoxZhiTui. Here the
    ''' re-sum runs only for a numeric result.
    ''' </summary>
    Private Sub ButtonTuiZuoTianJia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTuiZuoTianJia.Click
        Try
            TextboxAddToListBox(TextBoxTuiZuoJieGuo, TextBoxTuiZuoShuoMing, ListBoxJieGuo)
            If IsNumeric(TextBoxTuiZuoJieGuo.Text) = True Then
                dt设备基本信息.Rows(0).Item("腿式支座") = dt设备基本信息.Rows(0).Item("腿式支座") + 1
                dt腿式支座.Rows(dt腿式支座.Rows.Count - 1).Item("说明") = TextBoxTuiZuoShuoMing.Text
                dt腿式支座.Rows(dt腿式支座.Rows.Count - 1).Item("公称直径DN") = TextBoxTuiZuoZhiJing.Text
                dt腿式支座.Rows(dt腿式支座.Rows.Count - 1).Item("型式") = ComboBoxZhiTui.SelectedItem
                dt腿式支座.Rows(dt腿式支座.Rows.Count - 1).Item("质量") = TextBoxTuiZuoJieGuo.Text
                dt腿式支座.Rows.Add()
                ListboxJieGuoQiuHe()
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Other items keep only a note and a mass, and the 其它附加量 column in row 0 counts them.
    ''' </summary>
    Private Sub ButtonQiTaTianJia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonQiTaTianJia.Click
        Try
            TextboxAddToListBox(TextBoxQiTaJieGuo, TextBoxQiTaShuoMing, ListBoxJieGuo)
            If IsNumeric(TextBoxQiTaJieGuo.Text) = True Then
                dt设备基本信息.Rows(0).Item("其它附加量") = dt设备基本信息.Rows(0).Item("其它附加量") + 1
                dt其它附加量.Rows(dt其它附加量.Rows.Count - 1).Item("说明") = TextBoxQiTaShuoMing.Text
                dt其它附加量.Rows(dt其它附加量.Rows.Count - 1).Item("质量") = TextBoxQiTaJieGuo.Text
                dt其它附加量.Rows.Add()
                ListboxJieGuoQiuHe()
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' This removes only the list-box entry and sums the list again. The detail tables and the
    ''' per-kind counts in dt设备基本信息 keep the item.
    ''' </summary>
    Private Sub ButtonDelListBoxJieGuoItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' SelectedIndex is -1 when nothing is selected, and only in that case is the prompt shown
        ' instead of a removal.
        If ListBoxJieGuo.SelectedIndex <> -1 Then
            ListBoxJieGuo.Items.RemoveAt(ListBoxJieGuo.SelectedIndex)
            ListboxJieGuoQiuHe()
        Else
            MsgBox("选中删除项！")
        End If
    End Sub

    ''' <summary>
    ''' All seven header LostFocus handlers write the same seven fields, not only their own, so row
    ''' 0 matches every box after the user leaves any one of them. Text set by code in a box that
    ''' never gains and loses focus is copied only when some header box next loses focus.
    ''' </summary>
    Private Sub TextBoxXiangMuMingCheng_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxXiangMuMingCheng.LostFocus
        Try
            dt设备基本信息.Rows(0).Item("项目名称") = TextBoxXiangMuMingCheng.Text
            dt设备基本信息.Rows(0).Item("主项名称") = TextBoxZhuXiangMingCheng.Text
            dt设备基本信息.Rows(0).Item("设备名称") = TextBoxSheBeiMingCheng.Text
            dt设备基本信息.Rows(0).Item("设备位号") = TextBoxSheBeiWeiHao.Text
            dt设备基本信息.Rows(0).Item("设计压力") = TextBoxSheJiYaLi.Text
            dt设备基本信息.Rows(0).Item("设计温度") = TextBoxSheJiWenDu.Text
            dt设备基本信息.Rows(0).Item("公称尺寸") = TextBoxGongChengChiCun.Text
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Same full copy as the other header handlers. A new header field must be added to all seven
    ''' handlers, or leaving some boxes would not store it.
    ''' </summary>
    Private Sub TextBoxZhuXiangMingCheng_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxZhuXiangMingCheng.LostFocus
        Try
            dt设备基本信息.Rows(0).Item("项目名称") = TextBoxXiangMuMingCheng.Text
            dt设备基本信息.Rows(0).Item("主项名称") = TextBoxZhuXiangMingCheng.Text
            dt设备基本信息.Rows(0).Item("设备名称") = TextBoxSheBeiMingCheng.Text
            dt设备基本信息.Rows(0).Item("设备位号") = TextBoxSheBeiWeiHao.Text
            dt设备基本信息.Rows(0).Item("设计压力") = TextBoxSheJiYaLi.Text
            dt设备基本信息.Rows(0).Item("设计温度") = TextBoxSheJiWenDu.Text
            dt设备基本信息.Rows(0).Item("公称尺寸") = TextBoxGongChengChiCun.Text
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub TextBoxSheBeiMingCheng_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxSheBeiMingCheng.LostFocus
        Try
            dt设备基本信息.Rows(0).Item("项目名称") = TextBoxXiangMuMingCheng.Text
            dt设备基本信息.Rows(0).Item("主项名称") = TextBoxZhuXiangMingCheng.Text
            dt设备基本信息.Rows(0).Item("设备名称") = TextBoxSheBeiMingCheng.Text
            dt设备基本信息.Rows(0).Item("设备位号") = TextBoxSheBeiWeiHao.Text
            dt设备基本信息.Rows(0).Item("设计压力") = TextBoxSheJiYaLi.Text
            dt设备基本信息.Rows(0).Item("设计温度") = TextBoxSheJiWenDu.Text
            dt设备基本信息.Rows(0).Item("公称尺寸") = TextBoxGongChengChiCun.Text
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub TextBoxSheBeiWeiHao_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxSheBeiWeiHao.LostFocus
        Try
            dt设备基本信息.Rows(0).Item("项目名称") = TextBoxXiangMuMingCheng.Text
            dt设备基本信息.Rows(0).Item("主项名称") = TextBoxZhuXiangMingCheng.Text
            dt设备基本信息.Rows(0).Item("设备名称") = TextBoxSheBeiMingCheng.Text
            dt设备基本信息.Rows(0).Item("设备位号") = TextBoxSheBeiWeiHao.Text
            dt设备基本信息.Rows(0).Item("设计压力") = TextBoxSheJiYaLi.Text
            dt设备基本信息.Rows(0).Item("设计温度") = TextBoxSheJiWenDu.Text
            dt设备基本信息.Rows(0).Item("公称尺寸") = TextBoxGongChengChiCun.Text
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub TextBoxSheJiYaLi_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxSheJiYaLi.LostFocus
        Try
            dt设备基本信息.Rows(0).Item("项目名称") = TextBoxXiangMuMingCheng.Text
            dt设备基本信息.Rows(0).Item("主项名称") = TextBoxZhuXiangMingCheng.Text
            dt设备基本信息.Rows(0).Item("设备名称") = TextBoxSheBeiMingCheng.Text
            dt设备基本信息.Rows(0).Item("设备位号") = TextBoxSheBeiWeiHao.Text
            dt设备基本信息.Rows(0).Item("设计压力") = TextBoxSheJiYaLi.Text
            dt设备基本信息.Rows(0).Item("设计温度") = TextBoxSheJiWenDu.Text
            dt设备基本信息.Rows(0).Item("公称尺寸") = TextBoxGongChengChiCun.Text
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub TextBoxSheJiWenDu_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxSheJiWenDu.LostFocus
        Try
            dt设备基本信息.Rows(0).Item("项目名称") = TextBoxXiangMuMingCheng.Text
            dt设备基本信息.Rows(0).Item("主项名称") = TextBoxZhuXiangMingCheng.Text
            dt设备基本信息.Rows(0).Item("设备名称") = TextBoxSheBeiMingCheng.Text
            dt设备基本信息.Rows(0).Item("设备位号") = TextBoxSheBeiWeiHao.Text
            dt设备基本信息.Rows(0).Item("设计压力") = TextBoxSheJiYaLi.Text
            dt设备基本信息.Rows(0).Item("设计温度") = TextBoxSheJiWenDu.Text
            dt设备基本信息.Rows(0).Item("公称尺寸") = TextBoxGongChengChiCun.Text
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' This is the last of the seven identical header copies, and it also relies on row 0 of
    ''' dt设备基本信息 existing.
    ''' </summary>
    Private Sub TextBoxGongChengChiCun_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxGongChengChiCun.LostFocus
        Try
            dt设备基本信息.Rows(0).Item("项目名称") = TextBoxXiangMuMingCheng.Text
            dt设备基本信息.Rows(0).Item("主项名称") = TextBoxZhuXiangMingCheng.Text
            dt设备基本信息.Rows(0).Item("设备名称") = TextBoxSheBeiMingCheng.Text
            dt设备基本信息.Rows(0).Item("设备位号") = TextBoxSheBeiWeiHao.Text
            dt设备基本信息.Rows(0).Item("设计压力") = TextBoxSheJiYaLi.Text
            dt设备基本信息.Rows(0).Item("设计温度") = TextBoxSheJiWenDu.Text
            dt设备基本信息.Rows(0).Item("公称尺寸") = TextBoxGongChengChiCun.Text
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Stores the inputs behind the baffle mass next to the result, as typed text. The row matches
    ''' the mass only if those boxes were not edited after the calculate button was pressed.
    ''' </summary>
    Private Sub ButtonZhiLiuBanTianJia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonZhiLiuBanTianJia.Click
        Try
            TextboxAddToListBox(TextBoxZhiLiuBanJieGuo, TextBoxZhiLiuBanShuoMing, ListBoxJieGuo)
            If IsNumeric(TextBoxZhiLiuBanJieGuo.Text) = True Then
                dt设备基本信息.Rows(0).Item("折流板") = dt设备基本信息.Rows(0).Item("折流板") + 1
                dt折流板.Rows(dt折流板.Rows.Count - 1).Item("说明") = TextBoxZhiLiuBanShuoMing.Text
                dt折流板.Rows(dt折流板.Rows.Count - 1).Item("直径D") = TextBoxZhiLiuBanZhiJing.Text
                dt折流板.Rows(dt折流板.Rows.Count - 1).Item("厚度δ") = TextBoxZhiLiuBanHouDu.Text
                dt折流板.Rows(dt折流板.Rows.Count - 1).Item("密度ρ") = TextBoxZhiLiuBanMiDu.Text
                dt折流板.Rows(dt折流板.Rows.Count - 1).Item("板数n") = TextBoxZhiLiuBanBanShu.Text
                dt折流板.Rows(dt折流板.Rows.Count - 1).Item("系数") = TextBoxZhiLiuBanXiShu.Text
                dt折流板.Rows(dt折流板.Rows.Count - 1).Item("质量") = TextBoxZhiLiuBanJieGuo.Text
                dt折流板.Rows.Add()
                ListboxJieGuoQiuHe()
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' The button caption also serves as the state. While it reads 放大数据表&gt;&gt;, the grid is
    ''' widened to 700 and the caption flips; otherwise the width returns to 266. The height stays
    ''' 405 both ways, and changing either caption string without the other breaks the toggle.
    ''' </summary>
    Private Sub ButtonDatagridSize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDatagridSize.Click
        Dim s1, s2 As New System.Drawing.Size
        If Me.ButtonDatagridSize.Text = "放大数据表>>" Then
            s1.Width = 700
            s1.Height = 405
            Me.DataGridViewGuZhong.Size = s1
            Me.ButtonDatagridSize.Text = "还原数据表<<"
        Else
            s2.Width = 266
            s2.Height = 405
            Me.DataGridViewGuZhong.Size = s2
            Me.ButtonDatagridSize.Text = "放大数据表>>"
        End If
    End Sub

    ''' <summary>
    ''' Runs on every keystroke and copies the shell density into six other sections' density boxes.
    ''' Those boxes can be edited afterwards, but the next change here overwrites them.
    ''' </summary>
    Private Sub TextBoxTongTiMiDu_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxTongTiMiDu.TextChanged
        TextBoxTuoYuanMiDu.Text = TextBoxTongTiMiDu.Text
        TextBoxQiuGuanMiDu.Text = TextBoxTongTiMiDu.Text
        TextBoxPingFengMiDu.Text = TextBoxTongTiMiDu.Text
        TextBoxZuiDuanMiDu.Text = TextBoxTongTiMiDu.Text
        TextBoxGuanBanMiDu.Text = TextBoxTongTiMiDu.Text
        TextBoxHuanReGuanMiDu.Text = TextBoxTongTiMiDu.Text
    End Sub

    ''' <summary>
    ''' Copies the shell inner diameter into TextBoxTuoYuanNeiJing, TextBoxGuanBanZhiJing,
    ''' TextBoxZhiLiuBanZhiJing and TextBoxQunZuoNeiJing, so the baffle and skirt calculations start
    ''' from the shell size. Edits made there are lost when this box changes again.
    ''' </summary>
    Private Sub TextBoxTongTiNeiJing_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxTongTiNeiJing.TextChanged
        TextBoxTuoYuanNeiJing.Text = TextBoxTongTiNeiJing.Text
        TextBoxTuoYuanNeiJing.Text = TextBoxTongTiNeiJing.Text
        TextBoxGuanBanZhiJing.Text = TextBoxTongTiNeiJing.Text
        TextBoxZhiLiuBanZhiJing.Text = TextBoxTongTiNeiJing.Text
        TextBoxQunZuoNeiJing.Text = TextBoxTongTiNeiJing.Text
    End Sub
End Class
