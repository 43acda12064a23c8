' Two selection handlers each look up a support mass table through accdb.GetDataTable and show it
' in the shared DataGridViewGuZhong. The chosen combo text picks a query filtered by category
' codes and sorted by 公称直径DN. The result is bound to the grid, and then the caption label is set,
' columns 0 and 1 are passed to FreezeBand, and SelectFlag records which support family the grid
' now holds. Both handlers write the same grid, label and SelectFlag, so whichever fired last
' decides what is shown.
Partial Public Class 设备估重
    Inherits System.Windows.Forms.Form

    Private Sub ComboBoxAnZuo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAnZuo.SelectedIndexChanged
        Try
            ' SelectedItem must equal one of these strings exactly. Any other item goes to Case
            ' Else, which leaves the previous DataSource bound while the label and SelectFlag are
            ' still updated below.
            Select Case ComboBoxAnZuo.SelectedItem
                Case "轻型 A   120°"
                    Dim dtAnzuo As DataTable = accdb.GetDataTable("SELECT ID, 公称直径DN,鞍座质量（带垫板）,鞍座质量（不带垫板） FROM JB_T_4712_1_2007Table2_10 WHERE 表名=2 OR 表名=3 ORDER BY 公称直径DN;")
                    DataGridViewGuZhong.DataSource = dtAnzuo
                Case "重型 BⅠ 120°"
                    ' This is the widest filter, covering 表名 codes 2 through 8.
                    Dim dtAnzuo As DataTable = accdb.GetDataTable("SELECT ID, 公称直径DN,鞍座质量（带垫板）,鞍座质量（不带垫板） FROM JB_T_4712_1_2007Table2_10 WHERE 表名=2 OR 表名=3 OR 表名=4 OR 表名=5 OR 表名=6 OR 表名=7 OR 表名=8 ORDER BY 公称直径DN;")
                    DataGridViewGuZhong.DataSource = dtAnzuo
                Case "重型 BⅡ 150°"
                    Dim dtAnzuo As DataTable = accdb.GetDataTable("SELECT ID, 公称直径DN,鞍座质量（带垫板）,鞍座质量（不带垫板） FROM JB_T_4712_1_2007Table2_10 WHERE 表名=9 OR 表名=10 ORDER BY 公称直径DN;")
                    DataGridViewGuZhong.DataSource = dtAnzuo
                Case "重型 BⅢ 120°"
                    ' BⅢ, BⅣ and BⅤ run the same query, restricted to codes 4, 5 and 6.
                    Dim dtAnzuo As DataTable = accdb.GetDataTable("SELECT ID, 公称直径DN,鞍座质量（带垫板）,鞍座质量（不带垫板） FROM JB_T_4712_1_2007Table2_10 WHERE 表名=4 OR 表名=5 OR 表名=6 ORDER BY 公称直径DN;")
                    DataGridViewGuZhong.DataSource = dtAnzuo
                Case "重型 BⅣ 120°"
                    Dim dtAnzuo As DataTable = accdb.GetDataTable("SELECT ID, 公称直径DN,鞍座质量（带垫板）,鞍座质量（不带垫板） FROM JB_T_4712_1_2007Table2_10 WHERE 表名=4 OR 表名=5 OR 表名=6 ORDER BY 公称直径DN;")
                    DataGridViewGuZhong.DataSource = dtAnzuo
                Case "重型 BⅤ 120°"
                    Dim dtAnzuo As DataTable = accdb.GetDataTable("SELECT ID, 公称直径DN,鞍座质量（带垫板）,鞍座质量（不带垫板） FROM JB_T_4712_1_2007Table2_10 WHERE 表名=4 OR 表名=5 OR 表名=6 ORDER BY 公称直径DN;")
                    DataGridViewGuZhong.DataSource = dtAnzuo
                Case Else
                    MsgBox("出错!")
            End Select
            DataGridViewGuZhong.Focus()
            LabelDGShuoMing.Text = "JB/T4712.1鞍座质量-" & ComboBoxAnZuo.SelectedItem
            ' Columns 0 and 1 are ID and 公称直径DN because of the SELECT order, so reordering the
            ' query changes which columns FreezeBand receives.
            FreezeBand(DataGridViewGuZhong.Columns(0))
            FreezeBand(DataGridViewGuZhong.Columns(1))
            SelectFlag = "鞍式支座"

        Catch ex As Exception
            ' If a step fails, the steps after it are skipped, so SelectFlag keeps its earlier
            ' value.
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub ComboBoxZhiTui_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxZhiTui.SelectedIndexChanged
        Try
            LabelDGShuoMing.Text = "正在读取数据……"
            Select Case ComboBoxZhiTui.SelectedItem
                Case "角钢支柱A/AN"
                    ' LIKE with no wildcard here matches only the exact 型式 text.
                    Dim dtZhiTui As DataTable = accdb.GetDataTable("SELECT ID, 公称直径DN,质量（不含垫板） FROM JB_T_4712_2Table2_4 WHERE 型式 LIKE 'A/AN' ORDER BY 公称直径DN;")
                    DataGridViewGuZhong.DataSource = dtZhiTui
                Case "钢管支柱B/BN"
                    Dim dtZhiTui As DataTable = accdb.GetDataTable("SELECT ID, 公称直径DN,质量（不含垫板） FROM JB_T_4712_2Table2_4 WHERE 型式 LIKE 'B/BN' ORDER BY 公称直径DN;")
                    DataGridViewGuZhong.DataSource = dtZhiTui
                Case "H型钢支柱C/CN"
                    Dim dtZhiTui As DataTable = accdb.GetDataTable("SELECT ID, 公称直径DN,质量（不含垫板） FROM JB_T_4712_2Table2_4 WHERE 型式 LIKE 'C/CN' ORDER BY 公称直径DN;")
                    DataGridViewGuZhong.DataSource = dtZhiTui
                Case Else
                    MsgBox("出错!")
            End Select
            DataGridViewGuZhong.Focus()
            LabelDGShuoMing.Text = "JB/T4712.2腿座质量-" & ComboBoxZhiTui.SelectedItem
            FreezeBand(DataGridViewGuZhong.Columns(0))
            FreezeBand(DataGridViewGuZhong.Columns(1))

            SelectFlag = "腿式支座"

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
End Class
