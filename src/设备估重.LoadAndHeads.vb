' Builds the form's in-memory record of an equipment weight estimate and fills it as the user
' works. On load it creates one summary table and one table per component kind. Each component
' table starts with a single blank row, so its last row is always the slot for the next entry. The
' elliptical and spherical head buttons compute a mass from the text boxes. Their add buttons pass
' the result to the result list box and, when it is numeric, copy the inputs into the blank slot.
' They then append a new slot and raise that component's counter in the summary row. A grid click
' copies a looked-up flange or support mass into the boxes chosen by SelectFlag. Load must run
' before any add handler, because every table is created there.
Partial Public Class 设备估重
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets up the database handle and all the tables that the add handlers write into; nothing
    ''' here reads saved data.
    ''' </summary>
    Private Sub 设备估重_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The database path is built from the executable's folder, so the data folder must sit
        ' beside the program.
        accdb = New DB.OptAccess(Application.StartupPath & "\data\db.mdb", "瀱?.樑蒎鱒4貌7讱辁")
        ' Every column is typed String, including the counters, so numbers are stored and read
        ' back as text.
        dt设备基本信息 = New DataTable
        dt设备基本信息.Columns.Add(New DataColumn("项目名称", GetType(System.String)))
        dt设备基本信息.Columns.Add(New DataColumn("主项名称", GetType(System.String)))
        dt设备基本信息.Columns.Add(New DataColumn("设备名称", GetType(System.String)))
        dt设备基本信息.Columns.Add(New DataColumn("设备位号", GetType(System.String)))
        dt设备基本信息.Columns.Add(New DataColumn("设计压力", GetType(System.String)))
        dt设备基本信息.Columns.Add(New DataColumn("设计温度", GetType(System.String)))
        dt设备基本信息.Columns.Add(New DataColumn("公称尺寸", GetType(System.String)))
        dt设备基本信息.Columns.Add(New DataColumn("筒体", GetType(System.String)))
        dt设备基本信息.Columns.Add(New DataColumn("椭圆封头", GetType(System.String)))
        dt设备基本信息.Columns.Add(New DataColumn("球形封头", GetType(System.String)))
        dt设备基本信息.Columns.Add(New DataColumn("平封头", GetType(System.String)))
        dt设备基本信息.Columns.Add(New DataColumn("锥段", GetType(System.String)))
        dt设备基本信息.Columns.Add(New DataColumn("管板", GetType(System.String)))
        dt设备基本信息.Columns.Add(New DataColumn("换热管", GetType(System.String)))
        dt设备基本信息.Columns.Add(New DataColumn("折流板", GetType(System.String)))
        dt设备基本信息.Columns.Add(New DataColumn("裙座", GetType(System.String)))
        dt设备基本信息.Columns.Add(New DataColumn("设备法兰", GetType(System.String)))
        dt设备基本信息.Columns.Add(New DataColumn("鞍式支座", GetType(System.String)))
        dt设备基本信息.Columns.Add(New DataColumn("腿式支座", GetType(System.String)))
        dt设备基本信息.Columns.Add(New DataColumn("其它附加量", GetType(System.String)))

        ' The summary table holds exactly one row, and every handler addresses it as Rows(0).
        dt设备基本信息.Rows.Add()
        ' Indices 7 to 19 are the 13 per-component counter columns, from 筒体 to 其它附加量. Seeding them
        ' with 0 stores "0", so the add handlers' += 1 starts from a number instead of an empty
        ' cell.
        For i As Integer = 7 To 19
            dt设备基本信息.Rows.Item(0).Item(i) = 0
        Next

        ' Each component table gets one blank row now. An add handler fills the last row and then
        ' appends another, so the final row is always an empty slot.
        dt筒体 = New DataTable
        dt筒体.Columns.Add(New DataColumn("说明", GetType(System.String)))
        dt筒体.Columns.Add(New DataColumn("内径D", GetType(System.String)))
        dt筒体.Columns.Add(New DataColumn("厚度δ", GetType(System.String)))
        dt筒体.Columns.Add(New DataColumn("长度l", GetType(System.String)))
        dt筒体.Columns.Add(New DataColumn("密度ρ", GetType(System.String)))
        dt筒体.Columns.Add(New DataColumn("质量", GetType(System.String)))
        dt筒体.Rows.Add()

        dt椭圆封头 = New DataTable
        dt椭圆封头.Columns.Add(New DataColumn("说明", GetType(System.String)))
        dt椭圆封头.Columns.Add(New DataColumn("内径D", GetType(System.String)))
        dt椭圆封头.Columns.Add(New DataColumn("厚度δ", GetType(System.String)))
        dt椭圆封头.Columns.Add(New DataColumn("直边l", GetType(System.String)))
        dt椭圆封头.Columns.Add(New DataColumn("密度ρ", GetType(System.String)))
        dt椭圆封头.Columns.Add(New DataColumn("质量", GetType(System.String)))
        dt椭圆封头.Rows.Add()

        dt球形封头 = New DataTable
        dt球形封头.Columns.Add(New DataColumn("说明", GetType(System.String)))
        dt球形封头.Columns.Add(New DataColumn("内径D", GetType(System.String)))
        dt球形封头.Columns.Add(New DataColumn("厚度δ", GetType(System.String)))
        dt球形封头.Columns.Add(New DataColumn("直边l", GetType(System.String)))
        dt球形封头.Columns.Add(New DataColumn("密度ρ", GetType(System.String)))
        dt球形封头.Columns.Add(New DataColumn("质量", GetType(System.String)))
        dt球形封头.Rows.Add()

        dt平封头 = New DataTable
        dt平封头.Columns.Add(New DataColumn("说明", GetType(System.String)))
        dt平封头.Columns.Add(New DataColumn("直径D", GetType(System.String)))
        dt平封头.Columns.Add(New DataColumn("厚度δ", GetType(System.String)))
        dt平封头.Columns.Add(New DataColumn("密度ρ", GetType(System.String)))
        dt平封头.Columns.Add(New DataColumn("质量", GetType(System.String)))
        dt平封头.Rows.Add()

        dt锥段 = New DataTable
        dt锥段.Columns.Add(New DataColumn("说明", GetType(System.String)))
        dt锥段.Columns.Add(New DataColumn("小端内径D1", GetType(System.String)))
        dt锥段.Columns.Add(New DataColumn("小端直边l1", GetType(System.String)))
        dt锥段.Columns.Add(New DataColumn("小端厚度δ", GetType(System.String)))
        dt锥段.Columns.Add(New DataColumn("大端内径D1", GetType(System.String)))
        dt锥段.Columns.Add(New DataColumn("大端直边l1", GetType(System.String)))
        dt锥段.Columns.Add(New DataColumn("大端厚度δ", GetType(System.String)))
        dt锥段.Columns.Add(New DataColumn("锥顶内径d1", GetType(System.String)))
        dt锥段.Columns.Add(New DataColumn("锥底内径d2", GetType(System.String)))
        dt锥段.Columns.Add(New DataColumn("锥段厚度δ", GetType(System.String)))
        dt锥段.Columns.Add(New DataColumn("锥段高度l", GetType(System.String)))
        dt锥段.Columns.Add(New DataColumn("密度ρ", GetType(System.String)))
        dt锥段.Columns.Add(New DataColumn("质量", GetType(System.String)))
        dt锥段.Rows.Add()

        dt管板 = New DataTable
        dt管板.Columns.Add(New DataColumn("说明", GetType(System.String)))
        dt管板.Columns.Add(New DataColumn("直径D", GetType(System.String)))
        dt管板.Columns.Add(New DataColumn("厚度δ", GetType(System.String)))
        dt管板.Columns.Add(New DataColumn("孔径d", GetType(System.String)))
        dt管板.Columns.Add(New DataColumn("孔数n", GetType(System.String)))
        dt管板.Columns.Add(New DataColumn("密度ρ", GetType(System.String)))
        dt管板.Columns.Add(New DataColumn("质量", GetType(System.String)))
        dt管板.Rows.Add()

        dt换热管 = New DataTable
        dt换热管.Columns.Add(New DataColumn("说明", GetType(System.String)))
        dt换热管.Columns.Add(New DataColumn("外径D", GetType(System.String)))
        dt换热管.Columns.Add(New DataColumn("厚度δ", GetType(System.String)))
        dt换热管.Columns.Add(New DataColumn("管长l", GetType(System.String)))
        dt换热管.Columns.Add(New DataColumn("密度ρ", GetType(System.String)))
        dt换热管.Columns.Add(New DataColumn("管数n", GetType(System.String)))
        dt换热管.Columns.Add(New DataColumn("质量", GetType(System.String)))
        dt换热管.Rows.Add()

        dt折流板 = New DataTable
        dt折流板.Columns.Add(New DataColumn("说明", GetType(System.String)))
        dt折流板.Columns.Add(New DataColumn("直径D", GetType(System.String)))
        dt折流板.Columns.Add(New DataColumn("厚度δ", GetType(System.String)))
        dt折流板.Columns.Add(New DataColumn("密度ρ", GetType(System.String)))
        dt折流板.Columns.Add(New DataColumn("板数n", GetType(System.String)))
        dt折流板.Columns.Add(New DataColumn("系数", GetType(System.String)))
        dt折流板.Columns.Add(New DataColumn("质量", GetType(System.String)))
        dt折流板.Rows.Add()

        dt裙座 = New DataTable
        dt裙座.Columns.Add(New DataColumn("说明", GetType(System.String)))
        dt裙座.Columns.Add(New DataColumn("内径D", GetType(System.String)))
        dt裙座.Columns.Add(New DataColumn("厚度δ", GetType(System.String)))
        dt裙座.Columns.Add(New DataColumn("高度h", GetType(System.String)))
        dt裙座.Columns.Add(New DataColumn("密度ρ", GetType(System.String)))
        dt裙座.Columns.Add(New DataColumn("系数", GetType(System.String)))
        dt裙座.Columns.Add(New DataColumn("质量", GetType(System.String)))
        dt裙座.Rows.Add()

        dt设备法兰 = New DataTable
        dt设备法兰.Columns.Add(New DataColumn("说明", GetType(System.String)))
        dt设备法兰.Columns.Add(New DataColumn("公称直径DN", GetType(System.String)))
        dt设备法兰.Columns.Add(New DataColumn("压力等级", GetType(System.String)))
        dt设备法兰.Columns.Add(New DataColumn("质量", GetType(System.String)))
        dt设备法兰.Rows.Add()

        dt鞍式支座 = New DataTable
        dt鞍式支座.Columns.Add(New DataColumn("说明", GetType(System.String)))
        dt鞍式支座.Columns.Add(New DataColumn("公称直径DN", GetType(System.String)))
        dt鞍式支座.Columns.Add(New DataColumn("型式", GetType(System.String)))
        dt鞍式支座.Columns.Add(New DataColumn("质量", GetType(System.String)))
        dt鞍式支座.Rows.Add()

        dt腿式支座 = New DataTable
        dt腿式支座.Columns.Add(New DataColumn("说明", GetType(System.String)))
        dt腿式支座.Columns.Add(New DataColumn("公称直径DN", GetType(System.String)))
        dt腿式支座.Columns.Add(New DataColumn("型式", GetType(System.String)))
        dt腿式支座.Columns.Add(New DataColumn("质量", GetType(System.String)))
        dt腿式支座.Rows.Add()

        dt其它附加量 = New DataTable
        dt其它附加量.Columns.Add(New DataColumn("说明", GetType(System.String)))
        dt其它附加量.Columns.Add(New DataColumn("质量", GetType(System.String)))
        dt其它附加量.Rows.Add()

        ' The descriptive fields get empty strings instead of staying unset, so later reads see
        ' text.
        dt设备基本信息.Rows(0).Item("项目名称") = ""
        dt设备基本信息.Rows(0).Item("主项名称") = ""
        dt设备基本信息.Rows(0).Item("设备名称") = ""
        dt设备基本信息.Rows(0).Item("设备位号") = ""
        dt设备基本信息.Rows(0).Item("设计压力") = ""
        dt设备基本信息.Rows(0).Item("设计温度") = ""
        dt设备基本信息.Rows(0).Item("公称尺寸") = ""

    End Sub

    ''' <summary>
    ''' Computes the head's mass as density times the volume between an outer and an inner 2:1
    ''' ellipsoidal head with the same straight edge. Val turns an empty or non-numeric box into 0
    ''' instead of throwing.
    ''' </summary>
    Private Sub ButtonTuoYuanDengYu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTuoYuanDengYu.Click
        Try
            ' The outer long semi-axis, D/2 + δ.
            ' With D = 1000 and δ = 10 it is 510, against an inner long semi-axis of 500.
            Dim 外长半轴 As Double = Val(TextBoxTuoYuanNeiJing.Text) / 2 + Val(TextBoxTuoYuanHouDu.Text)
            ' The inner semi-axes use the same D without δ, so subtracting the two volumes leaves
            ' only the shell material.
            Dim 内长半轴 As Double = Val(TextBoxTuoYuanNeiJing.Text) / 2
            Dim 直边L As Double = Val(TextBoxTuoYuanZhiBian.Text)
            ' The outer short semi-axis, D/4 + δ, which makes a 2:1 head. With D = 1000
            ' and δ = 10 it is 260, against an inner short semi-axis of 250.
            Dim 外短半轴 As Double = Val(TextBoxTuoYuanNeiJing.Text) / 4 + Val(TextBoxTuoYuanHouDu.Text)
            Dim 内短半轴 As Double = Val(TextBoxTuoYuanNeiJing.Text) / 4
            Dim 密度ρ As Double = Val(TextBoxTuoYuanMiDu.Text)
            ' TuoYuanFengTouRongji takes the long semi-axis, the straight-edge length and the
            ' short semi-axis. The 10^-9 factor converts cubic millimetres to cubic metres.
            Dim 结果 As Double = 密度ρ * (TuoYuanFengTouRongji(外长半轴, 直边L, 外短半轴) - TuoYuanFengTouRongji(内长半轴, 直边L, 内短半轴)) * 10 ^ (-9)
            ' The ".##" pattern keeps at most two decimals and no leading zero, so 0.456 displays
            ' as ".46".
            TextBoxTuoYuanJieGuo.Text = Format(结果, ".##")
        Catch ex As Exception
            ' Any failure is shown as the full exception text, and the result box keeps its
            ' previous value.
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub ButtonTuoYuanTianJia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTuoYuanTianJia.Click
        Try
            ' The result goes to the list box before the numeric check, so only the table
            ' recording below is guarded.
            TextboxAddToListBox(TextBoxTuoYuanJieGuo, TextBoxTuoYuanShuoMing, ListBoxJieGuo)
            If IsNumeric(TextBoxTuoYuanJieGuo.Text) Then
                ' The counter is stored as text: "0" + 1 is evaluated numerically and written back
                ' as "1".
                dt设备基本信息.Rows(0).Item("椭圆封头") += 1

                ' Writes into the last row, which is the blank slot left by Load or by the
                ' previous add.
                dt椭圆封头.Rows(dt椭圆封头.Rows.Count - 1).Item("说明") = TextBoxTuoYuanShuoMing.Text
                dt椭圆封头.Rows(dt椭圆封头.Rows.Count - 1).Item("内径D") = TextBoxTuoYuanNeiJing.Text
                dt椭圆封头.Rows(dt椭圆封头.Rows.Count - 1).Item("厚度δ") = TextBoxTuoYuanHouDu.Text
                dt椭圆封头.Rows(dt椭圆封头.Rows.Count - 1).Item("直边l") = TextBoxTuoYuanZhiBian.Text
                dt椭圆封头.Rows(dt椭圆封头.Rows.Count - 1).Item("密度ρ") = TextBoxTuoYuanMiDu.Text
                dt椭圆封头.Rows(dt椭圆封头.Rows.Count - 1).Item("质量") = TextBoxTuoYuanJieGuo.Text
                ' Appends a fresh blank slot to keep the last-row-is-empty rule for the next add.
                dt椭圆封头.Rows.Add()

                ' Called only after an entry has been recorded, so it sees the updated list box.
                ListboxJieGuoQiuHe()
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Estimates the spherical head as a thin shell: density times the surface area at the mean
    ''' diameter times thickness. With D = 1000, δ = 10 and a box value of 25, the mean diameter is
    ''' 1010 and the crown height is 480.
    ''' </summary>
    Private Sub ButtonQiuGuanDengYu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonQiuGuanDengYu.Click
        Try
            Dim 中径D As Double = Val(TextBoxQiuGuanNeiJing.Text) + Val(TextBoxQiuGuanHouDu.Text)
            ' The crown height is half the mean diameter less the value in the straight-edge box.
            Dim 冠高 As Double = 中径D / 2 - Val(TextBoxQiuGuanZhiBian.Text)
            Dim 厚度 As Double = Val(TextBoxQiuGuanHouDu.Text)
            Dim 密度 As Double = Val(TextBoxQiuGuanMiDu.Text)
            ' Sqiuguanbiaomianji takes the mean diameter and the crown height. Its area times
            ' thickness times 10^-9 gives the volume in cubic metres.
            Dim 结果 As Double = 密度 * (Sqiuguanbiaomianji(中径D, 冠高)) * 厚度 * 10 ^ (-9)
            TextBoxQiuGuanJieGuo.Text = Format(结果, ".##")
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub ButtonQiuGuanTianJia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonQiuGuanTianJia.Click
        Try
            ' Follows the same order as the elliptical add: list box first, then the guarded table
            ' update.
            TextboxAddToListBox(TextBoxQiuGuanJieGuo, TextBoxQiuGuanShuoMing, ListBoxJieGuo)
            If IsNumeric(TextBoxQiuGuanJieGuo.Text) Then

                ' Increments the 球形封头 counter in the single summary row, seeded to "0" in Load.
                dt设备基本信息.Rows(0).Item("球形封头") += 1

                dt球形封头.Rows(dt球形封头.Rows.Count - 1).Item("说明") = TextBoxQiuGuanShuoMing.Text
                dt球形封头.Rows(dt球形封头.Rows.Count - 1).Item("内径D") = TextBoxQiuGuanNeiJing.Text
                dt球形封头.Rows(dt球形封头.Rows.Count - 1).Item("厚度δ") = TextBoxQiuGuanHouDu.Text
                dt球形封头.Rows(dt球形封头.Rows.Count - 1).Item("直边l") = TextBoxQiuGuanZhiBian.Text
                dt球形封头.Rows(dt球形封头.Rows.Count - 1).Item("密度ρ") = TextBoxQiuGuanMiDu.Text
                dt球形封头.Rows(dt球形封头.Rows.Count - 1).Item("质量") = TextBoxQiuGuanJieGuo.Text
                ' Restores the trailing blank slot after filling the previous one.
                dt球形封头.Rows.Add()

                ListboxJieGuoQiuHe()
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only if it is attached elsewhere; it hands removal to
    ''' DelListboxItem.
    ''' </summary>
    Private Sub ButtonQiuGuanYiChu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DelListboxItem(ListBoxJieGuo)
    End Sub

    ''' <summary>
    ''' Copies values from the clicked grid row into the text boxes of the component named by
    ''' SelectFlag.
    ''' </summary>
    Private Sub DataGridViewGuZhong_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewGuZhong.CellContentClick
        Try
            ' Clicks in the first column are ignored.
            If DataGridViewGuZhong.CurrentCell.ColumnIndex = 0 Then
                Exit Sub
            End If
            Select Case SelectFlag
                Case "设备法兰"
                    ' For flanges, the diameter comes from column 1 of the clicked row and the
                    ' mass from the clicked cell itself.
                    TextBoxSheBeiFaLanZhiJing.Text = DataGridViewGuZhong.Item(1, DataGridViewGuZhong.CurrentCell.RowIndex).Value
                    TextBoxSheBeiFaLanJieGuo.Text = DataGridViewGuZhong.Item(DataGridViewGuZhong.CurrentCell.ColumnIndex, DataGridViewGuZhong.CurrentCell.RowIndex).Value
                Case "鞍式支座"
                    TextBoxAnZuoZhiJing.Text = DataGridViewGuZhong.Item(1, DataGridViewGuZhong.CurrentCell.RowIndex).Value
                    ' For saddle supports, the clicked cell passes through Val, so a non-numeric
                    ' cell shows 0.
                    TextBoxAnZuoJieGuo.Text = Val(DataGridViewGuZhong.CurrentCell.Value)
                Case "腿式支座"
                    TextBoxTuiZuoZhiJing.Text = DataGridViewGuZhong.Item(1, DataGridViewGuZhong.CurrentCell.RowIndex).Value
                    ' For leg supports, the mass always comes from column 2, whichever column was
                    ' clicked.
                    TextBoxTuiZuoJieGuo.Text = DataGridViewGuZhong.Item(2, DataGridViewGuZhong.CurrentCell.RowIndex).Value
                Case Else
                    ' Any other SelectFlag value only raises a message box and changes no field.
                    MsgBox("错误")
            End Select
        Catch ex As Exception
            ' Errors, such as a click with no current cell, are reported instead of propagating.
            MsgBox(ex.ToString)
        End Try
    End Sub

End Class
