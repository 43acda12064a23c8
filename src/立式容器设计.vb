' A Windows form for a vertical vessel's cylindrical shell that keeps all of its data in a record
' file at RecFilePath, read and written through ModuleIni under the sections 主体设计参数 and 筒体数据.
' Input handlers write values under keys as the user edits. The calculate button reads those keys
' and works out pressure, thicknesses, weight, test pressure, stresses and pass/fail results,
' writing each back under its own key. The report button only reads stored keys into Word
' bookmarks, so calculate must run first for the computed values to appear. The open and save
' buttons change RecFilePath or copy files between it and a temp record under the startup folder.
Partial Public Class 立式容器设计
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Path of the record every handler reads and writes; it is set by the open handler, and the
    ''' save handler compares it with the temp record path.
    ''' </summary>
    Dim RecFilePath As String

    Friend WithEvents TextBox21HanJieJieTouXiShu As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox21ZhiDingGangBanFuPianCha As System.Windows.Forms.CheckBox

    Private Sub TextBox21HanJieJieTouXiShu_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox21HanJieJieTouXiShu.TextChanged
        Try
            ' Runs on every text change, so the stored coefficient follows each keystroke; the
            ' calculation later reads it back with Val, which turns an empty or non-numeric start
            ' into 0.
            ModuleIni.Writeini("筒体数据", "纵向焊接接头系数", ModuleSubAndFunction.CheckDataInTextBox(Me.TextBox21HanJieJieTouXiShu), RecFilePath)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub


    Private Sub RadioButton21BanCai_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton21BanCai.CheckedChanged
        Dim i As Integer
        Dim dt As DataTable
        Try
            ' CheckedChanged also fires on the button being unchecked, so only the newly selected
            ' button writes and reloads the list.
            If RadioButton21BanCai.Checked Then
                ModuleIni.Writeini("筒体数据", "材料类型", "板材 ", RecFilePath)
                ' LIKE with no wildcard acts as an equality test here, so only rows typed 'gb' at
                ' 厚度级别 1 are listed.
                dt = ModuleAccess.accdb.GetDataTable("SELECT 钢号 FROM GB150材料表 WHERE 厚度级别 = 1 AND 类型 LIKE 'gb';")
                ' The list is cleared before refilling, so switching type never mixes steel
                ' grades, and an empty result leaves it empty.
                Me.ComboBox21CaiLiao.Items.Clear()
                For i = 0 To dt.Rows.Count - 1
                    ' Only the first selected column, the grade, is added for each row.
                    Me.ComboBox21CaiLiao.Items.Add(dt.Rows(i)(0))
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub RadioButton21GuanCai_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton21GuanCai.CheckedChanged
        Dim i As Integer
        Dim dt As DataTable
        Try
            If RadioButton21GuanCai.Checked Then
                ModuleIni.Writeini("筒体数据", "材料类型", "管材 ", RecFilePath)
                ' Same steps as the plate handler, filtered on type 'gg'.
                dt = ModuleAccess.accdb.GetDataTable("SELECT 钢号 FROM GB150材料表 WHERE 厚度级别 = 1 AND 类型 LIKE 'gg';")
                Me.ComboBox21CaiLiao.Items.Clear()
                For i = 0 To dt.Rows.Count - 1
                    Me.ComboBox21CaiLiao.Items.Add(dt.Rows(i)(0))
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub RadioButton21DuanJian_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton21DuanJian.CheckedChanged
        Dim i As Integer
        Dim dt As DataTable
        Try
            If RadioButton21DuanJian.Checked Then
                ModuleIni.Writeini("筒体数据", "材料类型", "锻件 ", RecFilePath)
                ' Same steps as the plate handler, filtered on type 'dj'.
                dt = ModuleAccess.accdb.GetDataTable("SELECT 钢号 FROM GB150材料表 WHERE 厚度级别 = 1 AND 类型 LIKE 'dj';")
                Me.ComboBox21CaiLiao.Items.Clear()
                For i = 0 To dt.Rows.Count - 1
                    Me.ComboBox21CaiLiao.Items.Add(dt.Rows(i)(0))
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub CheckBox21ZhiDingGangBanFuPianCha_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox21ZhiDingGangBanFuPianCha.CheckedChanged
        ' Stored as "T" or "F"; the calculation sets C1 to zero only when it reads exactly "T".
        If CheckBox21ZhiDingGangBanFuPianCha.Checked Then
            ModuleIni.Writeini("筒体数据", "指定钢板负偏差为0", "T", RecFilePath)
        Else
            ModuleIni.Writeini("筒体数据", "指定钢板负偏差为0", "F", RecFilePath)
        End If
    End Sub


    Private Sub ToolStrip32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStrip32.Click
        '计算压力
        Dim Pc, Pcal As Double
        '内径
        '计算厚度
        Dim d, delta0 As Double
        '钢板负偏差
        '腐蚀裕量
        '名义厚度
        '焊接接头系数
        Dim delta_n, C1, C2, Liandjiexishu As Double
        '有效厚度
        Dim delta_e As Double
        '筒体长度
        Dim L As Double
        '设计温度下许用应力
        Dim Sigma_t As Double
        '重量
        Dim W As Double
        '试验压力
        Dim Pt As Double
        '压力试验类型
        Dim Pttype As String
        '筒体常温下许用应力
        Dim Sigma As Double
        '试验温度下屈服点
        Dim Sigma_s As Double
        '试验压力下圆筒的应力
        Dim Sigma_Test As Double
        '最大许可允许工作压力
        Dim Pw As Double
        '设计温度下计算应力
        Dim Sigma_t_cal As Double

        Try
            '主要读取变量
            Pc = Val(ModuleIni.Getini("主体设计参数", "设计压力", "", RecFilePath))
            ' The calculation pressure combines the design pressure and the liquid head through
            ' CalculationPressure; a missing key reads as 0.
            Dim ZhuTiYeZhuYaLi As Double = Val(ModuleIni.Getini("筒体数据", "液柱静压力", "", RecFilePath))
            Pcal = ModuleSubAndFunction.CalculationPressure(Pc, ZhuTiYeZhuYaLi)
            ' Format returns text, and assigning it back rounds the Double to two places, e.g.
            ' 1.2345 becomes 1.23; the thickness below uses this rounded value.
            Pcal = Format(Pcal, ".##")
            ModuleIni.Writeini("筒体数据", "计算压力", Str(Pcal), RecFilePath)

            d = Val(ModuleIni.Getini("主体设计参数", "公称直径", "", RecFilePath))

            Sigma_t = Val(ModuleIni.Getini("筒体数据", "设计温度下许用应力", "", RecFilePath))

            Liandjiexishu = Val(ModuleIni.Getini("筒体数据", "纵向焊接接头系数", "", RecFilePath))

            ' Uses the rounded Pcal, the diameter read from 公称直径, the design-temperature stress
            ' and the joint coefficient.
            delta0 = ModuleSubAndFunction.CalculatedThickness(Pcal, d, Sigma_t, Liandjiexishu)
            delta0 = Format(delta0, ".##")
            ModuleIni.Writeini("筒体数据", "计算厚度", Str(delta0), RecFilePath)

            ' The nominal thickness is read from its box, not the record, where an earlier run's
            ' computed value stands under the same key.
            delta_n = Val(TextBox21TongTiMingYiHouDu.Text)

            C2 = Val(ModuleIni.Getini("筒体数据", "腐蚀裕量", "", RecFilePath))

            If ModuleIni.Getini("筒体数据", "指定钢板负偏差为0", "", RecFilePath) = "T" Then
                C1 = 0
            Else
                ' The deviation is looked up from the stored material and the sum of computed
                ' thickness and corrosion allowance, e.g. 5.5 + 2 passes 7.5.
                C1 = ModuleSubAndFunction.GangBanFuPianCha(ModuleIni.Getini("筒体数据", "材料", "", RecFilePath), delta0 + C2)
            End If
            ' Written even when zero, so the report always has a value for this key.
            ModuleIni.Writeini("筒体数据", "钢板负偏差", Str(C1), RecFilePath)

            ' Zero means no nominal thickness has been entered. The computed value is stored for
            ' the report; later runs read the box, so they compute it again.
            If delta_n = 0 Then
                delta_n = ModuleSubAndFunction.NormalThicknessCal(delta0, C1, C2)
                ModuleIni.Writeini("筒体数据", "名义厚度", Str(delta_n), RecFilePath)
            End If
            ' For example 8 - 0.3 - 2 gives an effective thickness of 5.7.
            delta_e = delta_n - C1 - C2
            ModuleIni.Writeini("筒体数据", "有效厚度", Str(delta_e), RecFilePath)

            L = Val(ModuleIni.Getini("筒体数据", "筒体长度", "", RecFilePath))

            ' The hollow-cylinder result uses outer diameter d + 2·δn and inner diameter d and is
            ' scaled by 7.85e-6; a result of 1,000,000 gives 7.85. "0.##" keeps a leading zero for
            ' weights below 1.
            W = ModuleJiHeFunction.Vkongxinyuanzhu(d + 2 * delta_n, d, L) * 7850 * 10 ^ -9
            W = Format(W, "0.##")
            ModuleIni.Writeini("筒体数据", "重量", Str(W), RecFilePath)

            ' Val of an empty box is 0, which selects the derived test pressure below.
            Pt = Val(TextBox10ShiYanYaLi.Text)
            Pttype = ModuleIni.Getini("主体设计参数", "压力试验类型", "", RecFilePath)


            '来判断液压和气压试验的计算
            Sigma = Val(ModuleIni.Getini("筒体数据", "常温下许用应力", "", RecFilePath))
            ' A nonzero test pressure in its box is kept as entered. Otherwise it is derived on
            ' every run, so it follows a change of the design pressure.
            If Pt = 0 Then
                If Pttype = "液压试验" Then
                    ' Uses the design pressure, not Pcal; with Pc 1.0, Sigma 170 and Sigma_t 150
                    ' this gives 1.25 × 1.1333 ≈ 1.4167 after four-place rounding.
                    Pt = 1.25 * Pc * (Sigma / Sigma_t)
                Else
                    Pt = 1.15 * Pc * (Sigma / Sigma_t)
                End If
                Pt = Format(Pt, ".####")
                ModuleIni.Writeini("主体设计参数", "试验压力", Str(Pt), RecFilePath)

            End If

            Sigma_s = Val(ModuleIni.Getini("筒体数据", "试验温度下屈服点", "", RecFilePath))
            '来判断液压和气压试验的计算
            If Pttype = "液压试验" Then
                ' Any type other than 液压试验 takes the 0.8 factor; e.g. φ 0.85 and yield 245 give
                ' 0.9 × 0.85 × 245 = 187.425.
                ModuleIni.Writeini("筒体数据", "压力试验允许通过的应力水平", Str(0.9 * Liandjiexishu * Sigma_s), RecFilePath)
            Else
                ModuleIni.Writeini("筒体数据", "压力试验允许通过的应力水平", Str(0.8 * Liandjiexishu * Sigma_s), RecFilePath)
            End If

            ' Hoop stress at test pressure; Pt 1.4167, d 1000 and δe 6 give 1.4167 × 1006 / 12 ≈
            ' 118.06.
            Sigma_Test = Pt * (d + delta_e) / (2 * delta_e)
            Sigma_Test = Format(Sigma_Test, ".##")
            ModuleIni.Writeini("筒体数据", "试验压力下圆筒的应力", Str(Sigma_Test), RecFilePath)

            ' The limit is read back from the record just written, so the comparison uses the
            ' value after the Str and Val round trip.
            If Sigma_Test <= Val(ModuleIni.Getini("筒体数据", "压力试验允许通过的应力水平", "", RecFilePath)) Then
                ModuleIni.Writeini("筒体数据", "校核结果", "合格", RecFilePath)
            Else
                ModuleIni.Writeini("筒体数据", "校核结果", "不合格", RecFilePath)
            End If

            ' With δe 6, Sigma_t 150, φ 0.85 and d 1000: 1530 / 1006 ≈ 1.52087, kept to five
            ' places.
            Pw = (2 * delta_e * Sigma_t * Liandjiexishu) / (d + delta_e)
            Pw = Format(Pw, ".#####")
            ModuleIni.Writeini("筒体数据", "最大允许工作压力", Str(Pw), RecFilePath)


            ' Same hoop formula as the test stress but with the calculation pressure, and it is
            ' checked against σt·φ below.
            Sigma_t_cal = Pcal * (d + delta_e) / (2 * delta_e)
            Sigma_t_cal = Format(Sigma_t_cal, ".##")
            ModuleIni.Writeini("筒体数据", "设计温度下计算应力", Str(Sigma_t_cal), RecFilePath)

            ' Stored separately because the report fills a bookmark from this key.
            ModuleIni.Writeini("筒体数据", "Sigma_t*φ", Str(Sigma_t * Liandjiexishu), RecFilePath)
            If Sigma_t_cal <= Sigma_t * Liandjiexishu Then
                ModuleIni.Writeini("筒体数据", "结论", "合格", RecFilePath)
            Else
                ModuleIni.Writeini("筒体数据", "结论", "不合格", RecFilePath)
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    Private Sub ToolStrip42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStrip42.Click
        Try
            ' Opens a Word session and a new document from the template in the startup folder's
            ' dot directory; each bookmark below is replaced by the text under its key.
            ModuleWordAndExcel.WordNew()
            ModuleWordAndExcel.NewDocWithModel(Application.StartupPath & "\dot\内压圆筒")


            ' Computed keys such as this one are filled only after the calculate button has run on
            ' the current record; otherwise they hold whatever value was last stored.
            ModuleWordAndExcel.ReplaceBookMark("计算压力", ModuleIni.Getini("筒体数据", "计算压力", "", RecFilePath))
            ModuleWordAndExcel.ReplaceBookMark("设计温度", ModuleIni.Getini("主体设计参数", "设计温度", "", RecFilePath))
            ModuleWordAndExcel.ReplaceBookMark("内径", ModuleIni.Getini("主体设计参数", "公称直径", "", RecFilePath))
            ModuleWordAndExcel.ReplaceBookMark("材料", ModuleIni.Getini("筒体数据", "材料", "", RecFilePath) & "  " & ModuleIni.Getini("筒体数据", "材料类型", "", RecFilePath))
            ModuleWordAndExcel.ReplaceBookMark("试验温度许用应力", ModuleIni.Getini("筒体数据", "试验温度许用应力", "", RecFilePath))
            ModuleWordAndExcel.ReplaceBookMark("设计温度许用应力", ModuleIni.Getini("筒体数据", "设计温度许用应力", "", RecFilePath))
            ModuleWordAndExcel.ReplaceBookMark("试验温度下屈服点", ModuleIni.Getini("筒体数据", "试验温度下屈服点", "", RecFilePath))
            ModuleWordAndExcel.ReplaceBookMark("钢板负偏差", ModuleIni.Getini("筒体数据", "钢板负偏差", "", RecFilePath))
            ModuleWordAndExcel.ReplaceBookMark("腐蚀裕量", ModuleIni.Getini("筒体数据", "腐蚀裕量", "", RecFilePath))
            ModuleWordAndExcel.ReplaceBookMark("焊接接头系数", ModuleIni.Getini("筒体数据", "纵向焊接接头系数", "", RecFilePath))
            ModuleWordAndExcel.ReplaceBookMark("计算厚度", ModuleIni.Getini("筒体数据", "计算厚度", "", RecFilePath))
            ModuleWordAndExcel.ReplaceBookMark("有效厚度", ModuleIni.Getini("筒体数据", "有效厚度", "", RecFilePath))
            ModuleWordAndExcel.ReplaceBookMark("名义厚度", ModuleIni.Getini("筒体数据", "名义厚度", "", RecFilePath))
            ModuleWordAndExcel.ReplaceBookMark("重量", ModuleIni.Getini("筒体数据", "重量", "", RecFilePath))
            ModuleWordAndExcel.ReplaceBookMark("压力试验类型", ModuleIni.Getini("主体设计参数", "压力试验类型", "", RecFilePath))

            ModuleWordAndExcel.ReplaceBookMark("试验压力值", ModuleIni.Getini("主体设计参数", "试验压力", "", RecFilePath))
            ModuleWordAndExcel.ReplaceBookMark("压力试验允许通过的应力水平", ModuleIni.Getini("筒体数据", "压力试验允许通过的应力水平", "", RecFilePath))
            ModuleWordAndExcel.ReplaceBookMark("试验压力下圆筒的应力", ModuleIni.Getini("筒体数据", "试验压力下圆筒的应力", "", RecFilePath))
            ModuleWordAndExcel.ReplaceBookMark("校核结果", ModuleIni.Getini("筒体数据", "校核结果", "", RecFilePath))
            ModuleWordAndExcel.ReplaceBookMark("最大允许工作压力", ModuleIni.Getini("筒体数据", "最大允许工作压力", "", RecFilePath))
            ModuleWordAndExcel.ReplaceBookMark("设计温度下计算应力", ModuleIni.Getini("筒体数据", "设计温度下计算应力", "", RecFilePath))

            ModuleWordAndExcel.ReplaceBookMark("Sigma_tChengPhi", ModuleIni.Getini("筒体数据", "Sigma_t*φ", "", RecFilePath))
            ModuleWordAndExcel.ReplaceBookMark("结论", ModuleIni.Getini("筒体数据", "结论", "", RecFilePath))
            ' Called after every bookmark has been replaced, closing the Word work this handler
            ' started.
            ModuleWordAndExcel.ClearWord()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub ToolStrip12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStrip12.Click
        Dim dialog As New OpenFileDialog
        dialog.Filter = "立式容器数据文件|*.rec"
        dialog.Title = "Open a .rec File"
        dialog.ShowDialog()
        ' A cancelled dialog leaves FileName empty, so the current path is kept; only the path
        ' changes, nothing is read here.
        If dialog.FileName <> "" Then
            RecFilePath = dialog.FileName
        End If
    End Sub

    Private Sub ToolStrip13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStrip13.Click
        Dim dialog As SaveFileDialog
        ' While working on the temp file, the user is asked where to save. Otherwise the edits
        ' are already in the current path.
        If RecFilePath = Application.StartupPath & "\temp\lishirongqi.rec" Then
            dialog = New SaveFileDialog
            dialog.Filter = "立式容器数据文件|*.rec"
            dialog.Title = "Save a .rec File"
            dialog.ShowDialog()
            If dialog.FileName <> "" Then
                ' The final True overwrites an existing file at the chosen name.
                My.Computer.FileSystem.CopyFile(Application.StartupPath & "\temp\lishirongqi.rec", dialog.FileName, True)
            End If
        Else
            ' An opened record already holds every edit; the temp copy is brought up to it, not
            ' copied over it.
            My.Computer.FileSystem.CopyFile(RecFilePath, Application.StartupPath & "\temp\lishirongqi.rec", True)
        End If
    End Sub

    Private Sub ToolStrip14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStrip14.Click
        Try
            Dim dialog As New SaveFileDialog
            dialog.Filter = "立式容器数据文件|*.rec"
            dialog.Title = "Save a .rec File"
            dialog.ShowDialog()
            If dialog.FileName <> "" Then
                ' Always copies the temp record, whatever RecFilePath is; after the save button on
                ' an opened record, the temp copy matches that record.
                My.Computer.FileSystem.CopyFile(Application.StartupPath & "\temp\lishirongqi.rec", dialog.FileName, True)
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub ToolStrip15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStrip15.Click
        ' Disposing the form closes it and releases its controls.
        Me.Dispose()
    End Sub

    Private Sub ToolStrip21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStrip21.Click
        ' Switches to the first tab of the main tab control.
        Me.TabControlMain.SelectTab(0)
    End Sub

End Class
