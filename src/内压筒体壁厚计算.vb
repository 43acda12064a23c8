' Holds the inputs and results of a wall-thickness check for a cylindrical shell under internal
' pressure, all kept in one key-value record file at RecFilePath. Radio buttons, check boxes and
' text boxes write each input to the record as it changes, and picking a steel grade looks up its
' stresses in the accdb material table and writes them too. The ToolStrip32 calculation reads only
' the record, writes every derived value back into it and shows a summary. The ToolStrip42 report
' then fills a Word template from the same keys, so inputs and material must be set first, then
' the calculation run, then the report.
Option Explicit On

Partial Public Class 内压筒体壁厚计算
   Inherits System.Windows.Forms.Form

   ''' <summary>
   ''' CheckedChanged fires for the button being cleared as well, but only a checked button writes,
   ''' so the record keeps the last chosen test type.
   ''' </summary>
   Private Sub RadioButton10YeYaShiYan_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton10YeYaShiYan.CheckedChanged
      Try
         If RadioButton10YeYaShiYan.Checked Then
            Writeini("主体设计参数", "压力试验类型", "液压试验 ", RecFilePath)
         End If
      Catch ex As Exception
         MsgBox(ex.ToString)
      End Try
   End Sub

   Private Sub RadioButton10QiYaShiYan_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton10QiYaShiYan.CheckedChanged
      Try
         If RadioButton10QiYaShiYan.Checked Then
            Writeini("主体设计参数", "压力试验类型", "气压试验 ", RecFilePath)
         End If
      Catch ex As Exception
         MsgBox(ex.ToString)
      End Try
   End Sub

   ''' <summary>
   ''' Selecting a form of material records it and refills the grade list. The type code 'gb' here,
   ''' 'gg' for pipe and 'dj' for forgings must match the codes used to look up the selected grade
   ''' in ComboBox21CaiLiao_SelectedIndexChanged.
   ''' </summary>
   Private Sub RadioButton21BanCai_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton21BanCai.CheckedChanged
      Try
         '****************
         '列出板材并写入文件
         '****************
         If RadioButton21BanCai.Checked Then
            Writeini("筒体数据", "材料类型", "板材 ", RecFilePath)
            ' With no wildcard, LIKE matches the type code exactly. Only rows of thickness level 1
            ' are listed.
            Dim dt As DataTable = accdb.GetDataTable("SELECT 钢号 FROM GB150材料表 WHERE 厚度级别 = 1 AND 类型 LIKE 'gb';")
            ' Clearing first keeps grades from the previous material form from piling up when the
            ' user switches forms.
            ComboBox21CaiLiao.Items.Clear()
            For Index = 0 To dt.Rows.Count - 1
               ComboBox21CaiLiao.Items.Add(dt.Rows(Index).Item(0))
            Next
         End If
      Catch ex As Exception
         MsgBox(ex.ToString)
      End Try
   End Sub

   Private Sub RadioButton21GuanCai_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton21GuanCai.CheckedChanged
      Try
         '****************
         '列出管材并写入文件
         '****************
         If RadioButton21GuanCai.Checked Then
            Writeini("筒体数据", "材料类型", "管材 ", RecFilePath)
            Dim dt As DataTable = accdb.GetDataTable("SELECT 钢号 FROM GB150材料表 WHERE 厚度级别 = 1 AND 类型 LIKE 'gg';")
            ComboBox21CaiLiao.Items.Clear()
            For Index = 0 To dt.Rows.Count - 1
               ComboBox21CaiLiao.Items.Add(dt.Rows(Index).Item(0))
            Next
         End If
      Catch ex As Exception
         MsgBox(ex.ToString)
      End Try
   End Sub

   Private Sub RadioButton21DuanJian_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton21DuanJian.CheckedChanged
      Try
         '****************
         '列出锻件并写入文件
         '****************
         If RadioButton21DuanJian.Checked Then
            Writeini("筒体数据", "材料类型", "锻件 ", RecFilePath)
            Dim dt As DataTable = accdb.GetDataTable("SELECT 钢号 FROM GB150材料表 WHERE 厚度级别 = 1 AND 类型 LIKE 'dj';")
            ComboBox21CaiLiao.Items.Clear()
            For Index = 0 To dt.Rows.Count - 1
               ComboBox21CaiLiao.Items.Add(dt.Rows(Index).Item(0))
            Next
         End If
      Catch ex As Exception
         MsgBox(ex.ToString)
      End Try
   End Sub

   ''' <summary>
   ''' Only the value "T" is tested by the calculation. Any other value, including a missing key,
   ''' leads to a looked-up deviation.
   ''' </summary>
   Private Sub CheckBox21ZhiDingGangBanFuPianCha_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox21ZhiDingGangBanFuPianCha.CheckedChanged
      '*********************
      '将参数写入文件中
      '*********************
      If CheckBox21ZhiDingGangBanFuPianCha.Checked = True Then
         Writeini("筒体数据", "指定钢板负偏差为0", "T", RecFilePath)
      Else
         Writeini("筒体数据", "指定钢板负偏差为0", "F", RecFilePath)
      End If
   End Sub

   ''' <summary>
   ''' Runs the shell check step by step. Each result is rounded and written to the record before
   ''' later steps use it, and the rounded value is the one carried forward.
   ''' </summary>
   Private Sub ToolStrip32_Click(sender As System.Object, e As System.EventArgs) Handles ToolStrip32.Click
      Dim GangBanFuPianChaOfTheCylinder, BiHuShuYu, JisuanHouduOfTheCylinder, GongChengZhiJing, YouxiaoHouduOfTheCylinder, MingYiHouduOfTheCylinder, TongtiChangdu, TongTiZhongliang As Double
      Dim SheJiYaLi, JiSuanYaLi, SheJiWenDuXuYongYingLi, ChangWuXuYongYingLi, HanJieJieTouXiShu As Double
      Dim ShiYanYaLi, ShiYanYaLiXiaShiYanYaLiJiSuanYingLi, ShiYanWenDuXiaQuFuDian As Double
      Dim ZuidaYunxuGongzuoYali, SheJiWenDuXiaJisuanYingli As Double
      Dim ShiYanYaLiFangShi As String

      Try

         '================
         '求得计算压力
         '================

         SheJiYaLi = Val(Getini("主体设计参数", "设计压力", "", RecFilePath))
         ' The hydrostatic head is read into JiSuanYaLi only to be passed, with the design
         ' pressure, to CalculationPressure.
         JiSuanYaLi = Val(Getini("筒体数据", "液柱静压力", "", RecFilePath))
         JiSuanYaLi = CalculationPressure(SheJiYaLi, JiSuanYaLi)
         ' Format returns a string, and assigning it back to the Double keeps at most two
         ' decimals. For example, 1.234 becomes 1.23.
         JiSuanYaLi = Format(JiSuanYaLi, ".##")
         Writeini("筒体数据", "计算压力", Str(JiSuanYaLi), RecFilePath)

         '=================
         '求得筒体计算厚度
         '=================

         GongChengZhiJing = Val(Getini("主体设计参数", "公称直径", "", RecFilePath))
         SheJiWenDuXuYongYingLi = Val(Getini("筒体数据", "设计温度下许用应力", "", RecFilePath))
         HanJieJieTouXiShu = Val(Getini("筒体数据", "纵向焊接接头系数", "", RecFilePath))
         JisuanHouduOfTheCylinder = CalculatedThickness(JiSuanYaLi, GongChengZhiJing, SheJiWenDuXuYongYingLi, HanJieJieTouXiShu)
         JisuanHouduOfTheCylinder = Format(JisuanHouduOfTheCylinder, ".##")
         Writeini("筒体数据", "计算厚度", Str(JisuanHouduOfTheCylinder), RecFilePath)

         '=================
         '求得钢板负偏差
         '=================

         ' The nominal thickness is read from its box, not the record, where an earlier run's
         ' computed value stands under the same key.
         MingYiHouduOfTheCylinder = Val(TextBox21TongTiMingYiHouDu.Text)
         BiHuShuYu = Val(Getini("筒体数据", "腐蚀裕量", "", RecFilePath))
         If Getini("筒体数据", "指定钢板负偏差为0", "", RecFilePath) = "T" Then
            GangBanFuPianChaOfTheCylinder = 0
         Else
            ' The deviation is looked up by material and by calculated thickness plus corrosion
            ' allowance. For example, 6.5 mm calculated plus 2 mm allowance is looked up at 8.5.
            GangBanFuPianChaOfTheCylinder = GangBanFuPianCha(Getini("筒体数据", "材料", "", RecFilePath), JisuanHouduOfTheCylinder + BiHuShuYu)
         End If
         Writeini("筒体数据", "钢板负偏差", Str(GangBanFuPianChaOfTheCylinder), RecFilePath)

         '=================
         '求得钢板名义厚度
         '=================

         If MingYiHouduOfTheCylinder = 0 Then
            ' The nominal thickness is computed only when its box is empty or 0. A user-entered
            ' nominal is kept, and the stress checks below run against it.
            MingYiHouduOfTheCylinder = NormalThicknessCal(JisuanHouduOfTheCylinder, GangBanFuPianChaOfTheCylinder, BiHuShuYu)
            Writeini("筒体数据", "名义厚度", Str(MingYiHouduOfTheCylinder), RecFilePath)
         End If

         '=================
         '求得有效厚度
         '=================

         YouxiaoHouduOfTheCylinder = MingYiHouduOfTheCylinder - GangBanFuPianChaOfTheCylinder - BiHuShuYu
         ' Effective thickness is nominal minus deviation minus allowance, e.g. 10 − 0.3 − 2 =
         ' 7.7. It is the δe in every stress and pressure formula below.
         Writeini("筒体数据", "有效厚度", Str(YouxiaoHouduOfTheCylinder), RecFilePath)

         '=================
         '求得筒体重量
         '=================
         TongtiChangdu = Val(Getini("筒体数据", "筒体长度", "", RecFilePath))

         ' The result is passed to Vkongxinyuanzhu with the outer diameter Di + 2δn, the inner
         ' diameter Di and the length, then scaled by 7850 and 10^-9. A return of 2.5e8 gives
         ' 1962.5 before rounding.
         TongTiZhongliang = (Vkongxinyuanzhu(GongChengZhiJing + 2 * MingYiHouduOfTheCylinder, GongChengZhiJing, TongtiChangdu) * 7850) * (10 ^ -9)
         TongTiZhongliang = Format(TongTiZhongliang, "0.##")
         Writeini("筒体数据", "重量", Str(TongTiZhongliang), RecFilePath)

         '==========================
         '求得试验压力
         '==========================

         ShiYanYaLi = Val(TextBox10ShiYanYaLi.Text)
         ' The test type string is compared literally at both branches below. Any value other than
         ' the hydraulic one takes the pneumatic factors.
         ShiYanYaLiFangShi = Getini("主体设计参数", "压力试验类型", "", RecFilePath)
         ChangWuXuYongYingLi = Val(Getini("筒体数据", "常温下许用应力", "", RecFilePath))

         ' The test pressure is derived only when its box is empty or 0, so a derived one follows
         ' each change of pressure or stress. An entered value is used as is.
         If ShiYanYaLi = 0 Then
            If ShiYanYaLiFangShi = "液压试验" Then
               ' For example, P = 1.0, room-temperature stress 170 and design-temperature stress
               ' 150 give 1.25 × 1.0 × 170/150 = 1.41667. With four decimals this is written as
               ' 1.4167.
               ShiYanYaLi = 1.25 * SheJiYaLi * (ChangWuXuYongYingLi / SheJiWenDuXuYongYingLi)
            Else
               ShiYanYaLi = 1.15 * SheJiYaLi * (ChangWuXuYongYingLi / SheJiWenDuXuYongYingLi)
            End If
            ShiYanYaLi = Format(ShiYanYaLi, ".####")
            Writeini("主体设计参数", "试验压力", Str(ShiYanYaLi), RecFilePath)
         End If

         '=====================================================
         ' 求试验压力下应力，以及试验压力下圆筒的应力、校核结果
         '=====================================================

         ShiYanWenDuXiaQuFuDian = Val(Getini("筒体数据", "试验温度下屈服点", "", RecFilePath))

         ' The allowed test stress is 0.9·φ·yield for the hydraulic test and 0.8·φ·yield
         ' otherwise, e.g. φ = 1 and yield 235 give 211.5 or 188. The yield value comes from the
         ' test-temperature key, which grade selection fills with the room-temperature yield.
         If ShiYanYaLiFangShi = "液压试验" Then
            Writeini("筒体数据", "压力试验允许通过的应力水平", Str(0.9 * HanJieJieTouXiShu * ShiYanWenDuXiaQuFuDian), RecFilePath)
         Else
            Writeini("筒体数据", "压力试验允许通过的应力水平", Str(0.8 * HanJieJieTouXiShu * ShiYanWenDuXiaQuFuDian), RecFilePath)
         End If

         ' Hoop stress at test pressure is PT(Di + δe)/(2δe). For example, 1.4167 × (1000 + 8)/16
         ' = 89.26 after rounding.
         ShiYanYaLiXiaShiYanYaLiJiSuanYingLi = ShiYanYaLi * (GongChengZhiJing + YouxiaoHouduOfTheCylinder) / (2 * YouxiaoHouduOfTheCylinder)
         ShiYanYaLiXiaShiYanYaLiJiSuanYingLi = Format(ShiYanYaLiXiaShiYanYaLiJiSuanYingLi, ".##")
         Writeini("筒体数据", "试验压力下圆筒的应力", Str(ShiYanYaLiXiaShiYanYaLiJiSuanYingLi), RecFilePath)

         ' The limit is read back from the record rather than reused directly, so it passes
         ' through Str and Val before the comparison.
         If ShiYanYaLiXiaShiYanYaLiJiSuanYingLi <= Val(Getini("筒体数据", "压力试验允许通过的应力水平", "", RecFilePath)) Then
            Writeini("筒体数据", "校核结果", "合格", RecFilePath)
         Else
            Writeini("筒体数据", "校核结果", "不合格", RecFilePath)
         End If

         '=====================================================
         ' 求得最大允许工作压力
         '=====================================================

         ZuidaYunxuGongzuoYali = 2 * YouxiaoHouduOfTheCylinder * SheJiWenDuXuYongYingLi * HanJieJieTouXiShu / (GongChengZhiJing + YouxiaoHouduOfTheCylinder)
         ' Maximum allowed working pressure is 2δe[σ]tφ/(Di + δe). For example, 2 × 8 × 150 ×
         ' 1/1008 = 2.38095, kept to five decimals.
         ZuidaYunxuGongzuoYali = Format(ZuidaYunxuGongzuoYali, ".#####")
         Writeini("筒体数据", "最大允许工作压力", Str(ZuidaYunxuGongzuoYali), RecFilePath)

         '=====================================================
         ' 设计温度下计算应力和相关参数
         '=====================================================

         SheJiWenDuXiaJisuanYingli = JiSuanYaLi * (GongChengZhiJing + YouxiaoHouduOfTheCylinder) / (2 * YouxiaoHouduOfTheCylinder)
         ' Design stress uses the computed pressure rather than the design pressure. With 1.2 MPa,
         ' Di = 1000 and δe = 8, it gives 1.2 × 1008/16 = 75.6, which passes against [σ]tφ = 150.
         SheJiWenDuXiaJisuanYingli = Format(SheJiWenDuXiaJisuanYingli, ".##")
         Writeini("筒体数据", "设计温度下计算应力", Str(SheJiWenDuXiaJisuanYingli), RecFilePath)
         ' The product is stored under its own key so that the report can print the limit next to
         ' the conclusion.
         Writeini("筒体数据", "Sigma_t*φ", Str(SheJiWenDuXuYongYingLi * HanJieJieTouXiShu), RecFilePath)
         If SheJiWenDuXiaJisuanYingli <= SheJiWenDuXuYongYingLi * HanJieJieTouXiShu Then
            Writeini("筒体数据", "结论", "合格", RecFilePath)
         Else
            Writeini("筒体数据", "结论", "不合格", RecFilePath)
         End If

         '==============
         '将结果送入文本框中
         '==============
         TextBoxJieGuo.Text = ""
         ' The summary uses only local values, so a nominal thickness entered by the user is shown
         ' even though nothing was written under the nominal key.
         TextBoxJieGuo.Text = "内压筒体计算厚度：   " & Str(JisuanHouduOfTheCylinder) & vbLf & _
                              "腐蚀余量：           " & Str(BiHuShuYu) & vbLf & _
                              "钢板负偏差：         " & Str(GangBanFuPianChaOfTheCylinder) & vbLf & _
                              "钢板名义厚度：       " & Str(MingYiHouduOfTheCylinder) & vbLf & _
                              "钢板质量：           " & Str(TongTiZhongliang) & vbLf
      Catch ex As Exception
         MsgBox(ex.ToString)
      End Try
   End Sub

   ''' <summary>
   ''' Every bookmark is filled from the record, not from the form. Running the report before the
   ''' calculation prints whatever values the record already holds, or empty ones.
   ''' </summary>
   Private Sub ToolStrip42_Click(sender As System.Object, e As System.EventArgs) Handles ToolStrip42.Click
      Try
         WordNew()
         ' The template is looked up in the dot folder under the program's startup directory.
         NewDocWithModel(Application.StartupPath + "\dot\内压圆筒")
         ReplaceBookMark("计算压力", Getini("筒体数据", "计算压力", "", RecFilePath))
         ReplaceBookMark("设计温度", Getini("主体设计参数", "设计温度", "", RecFilePath))
         ReplaceBookMark("内径", Getini("主体设计参数", "公称直径", "", RecFilePath))
         ' The material bookmark joins the grade and its form (plate, pipe or forging) with two
         ' spaces.
         ReplaceBookMark("材料", Getini("筒体数据", "材料", "", RecFilePath) & "  " & Getini("筒体数据", "材料类型", "", RecFilePath))
         ReplaceBookMark("试验温度许用应力", Getini("筒体数据", "试验温度许用应力", "", RecFilePath))
         ReplaceBookMark("设计温度许用应力", Getini("筒体数据", "设计温度许用应力", "", RecFilePath))
         ReplaceBookMark("试验温度下屈服点", Getini("筒体数据", "试验温度下屈服点", "", RecFilePath))
         ReplaceBookMark("钢板负偏差", Getini("筒体数据", "钢板负偏差", "", RecFilePath))
         ReplaceBookMark("腐蚀裕量", Getini("筒体数据", "腐蚀裕量", "", RecFilePath))
         ReplaceBookMark("焊接接头系数", Getini("筒体数据", "纵向焊接接头系数", "", RecFilePath))
         ReplaceBookMark("计算厚度", Getini("筒体数据", "计算厚度", "", RecFilePath))
         ReplaceBookMark("有效厚度", Getini("筒体数据", "有效厚度", "", RecFilePath))
         ReplaceBookMark("名义厚度", Getini("筒体数据", "名义厚度", "", RecFilePath))
         ReplaceBookMark("重量", Getini("筒体数据", "重量", "", RecFilePath))
         ReplaceBookMark("压力试验类型", Getini("主体设计参数", "压力试验类型", "", RecFilePath))
         ReplaceBookMark("试验压力值", Getini("主体设计参数", "试验压力", "", RecFilePath))
         ReplaceBookMark("压力试验允许通过的应力水平", Getini("筒体数据", "压力试验允许通过的应力水平", "", RecFilePath))
         ReplaceBookMark("试验压力下圆筒的应力", Getini("筒体数据", "试验压力下圆筒的应力", "", RecFilePath))
         ReplaceBookMark("校核结果", Getini("筒体数据", "校核结果", "", RecFilePath))
         ReplaceBookMark("最大允许工作压力", Getini("筒体数据", "最大允许工作压力", "", RecFilePath))
         ReplaceBookMark("设计温度下计算应力", Getini("筒体数据", "设计温度下计算应力", "", RecFilePath))
         ' The bookmark name and the record key differ here, so renaming either one must keep this
         ' pairing.
         ReplaceBookMark("Sigma_tChengPhi", Getini("筒体数据", "Sigma_t*φ", "", RecFilePath))
         ReplaceBookMark("结论", Getini("筒体数据", "结论", "", RecFilePath))

         ' ClearWord runs only after all bookmarks have been replaced. An exception part-way skips
         ' it and jumps to the message box.
         ClearWord()

      Catch ex As Exception
         MsgBox(ex.ToString)
      End Try
   End Sub

   Private Sub ToolStrip15_Click(sender As System.Object, e As System.EventArgs)
      Dispose()
   End Sub

   ''' <summary>
   ''' Opening a record only switches RecFilePath. The form's boxes are not reloaded from it.
   ''' </summary>
   Private Sub ToolStrip21_Click(sender As System.Object, e As System.EventArgs) Handles ToolStrip21.Click
      Dim openfile As New OpenFileDialog

      openfile.Filter = "立式容器数据文件|*.rec"
      openfile.Title = "Open a .rec File"
      openfile.ShowDialog()

      ' A cancelled dialog leaves FileName empty, so the current record stays in use.
      If openfile.FileName <> "" Then
         RecFilePath = openfile.FileName
      End If
   End Sub

   ''' <summary>
   ''' The design temperature must already be in the record, because it picks which two temperature
   ''' columns of the material table are read.
   ''' </summary>
   Private Sub ComboBox21CaiLiao_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox21CaiLiao.SelectedIndexChanged
      Dim SheJiWenDu = Val(Getini("主体设计参数", "设计温度", "", RecFilePath))
      Dim DownWenDuYuDing, UpWenDuYuDing, str As String
      DownWenDuYuDing = GetDownTemperatureBound(SheJiWenDu)
      UpWenDuYuDing = GetUpTemperatureBound(SheJiWenDu)

      ' Single quotes are doubled so the grade fits inside the SQL string literal. Appending ""
      ' turns a missing selection into an empty string.
      Dim GangHao As String = Replace(CStr(ComboBox21CaiLiao.SelectedItem) & "", "'", "''") & ""

      ' The plate query is the default. The checks below replace it for pipe or forging, using the
      ' same type codes as the radio-button handlers.
      str = "SELECT 屈服强度,T20,厚度下限,厚度上限," & DownWenDuYuDing & "," & UpWenDuYuDing & " FROM GB150材料表 WHERE 钢号 LIKE '" & GangHao & "'  AND 类型 LIKE 'gb';"

      If RadioButton21GuanCai.Checked = True Then
         str = "SELECT 屈服强度,T20,厚度下限,厚度上限," & DownWenDuYuDing & "," & UpWenDuYuDing & " FROM GB150材料表 WHERE 钢号 LIKE '" & GangHao & "'  AND 类型 LIKE 'gg';"
      End If

      If RadioButton21DuanJian.Checked = True Then
         str = "SELECT 屈服强度,T20,厚度下限,厚度上限," & DownWenDuYuDing & "," & UpWenDuYuDing & " FROM GB150材料表 WHERE 钢号 LIKE '" & GangHao & "'  AND 类型 LIKE 'dj';"
      End If

      '获取数据表
      Dim dt As DataTable = accdb.GetDataTable(str)


      '在dt中新增一列‘设计温度许用应力’ 用于存储设计温度下许用应力的计算结果
      dt.Columns.Add("设计温度许用应力")

      ' 分别取出邻近的两个温度区间编号
      Dim wenduleft, wenduright As Double
      ' Mid drops the first character of each column name, and Val reads the rest. A name shaped
      ' like the T20 column, say T150, gives 150.
      wenduleft = Val(Mid(DownWenDuYuDing, 2, Len(DownWenDuYuDing)))
      wenduright = Val(Mid(UpWenDuYuDing, 2, Len(UpWenDuYuDing)))

      ' ChaZhi receives both temperature bounds, the row's stresses in those two columns and the
      ' design temperature. Its result goes into the added column.
      For Index = 0 To dt.Rows.Count - 1
         dt.Rows(Index).Item("设计温度许用应力") = ChaZhi(wenduleft, wenduright, _
                                                          dt.Rows(Index).Item(DownWenDuYuDing), _
                                                          dt.Rows(Index).Item(UpWenDuYuDing), _
                                                          SheJiWenDu)
      Next
      '设计温度下许用应力
      TextBox21SheJiWenDuXuYongYingLi.Text = dt.Rows(0).Item("设计温度许用应力")
      '常温下许用应力
      TextBox21ChangWuXuYongYingLi.Text = dt.Rows(0).Item("T20")
      '常温下屈服强度
      TextBox21ChangWuQuFu.Text = dt.Rows(0).Item("屈服强度")
      '===============
      '写入配置文件中 
      '===============
      Try
         Writeini("筒体数据", "材料", ComboBox21CaiLiao.SelectedItem, RecFilePath)
         ' The design-temperature stress goes under two keys: the calculation reads this one, and
         ' the report reads the key written below.
         Writeini("筒体数据", "设计温度下许用应力", CheckDataInTextBox(TextBox21SheJiWenDuXuYongYingLi), RecFilePath)
         Writeini("筒体数据", "常温下许用应力", CheckDataInTextBox(TextBox21ChangWuXuYongYingLi), RecFilePath)
         Writeini("筒体数据", "常温下屈服点", CheckDataInTextBox(TextBox21ChangWuQuFu), RecFilePath)
         Writeini("筒体数据", "设计温度许用应力", CheckDataInTextBox(TextBox21SheJiWenDuXuYongYingLi), RecFilePath)
         ' The test-temperature stress and yield are taken as the room-temperature values. The
         ' calculation's yield and the report read these keys.
         Writeini("筒体数据", "试验温度许用应力", CheckDataInTextBox(TextBox21ChangWuXuYongYingLi), RecFilePath)
         Writeini("筒体数据", "试验温度下屈服点", CheckDataInTextBox(TextBox21ChangWuQuFu), RecFilePath)
      Catch ex As Exception
         MsgBox(ex.ToString)
      End Try
   End Sub

   ''' <summary>
   ''' When the working record is the temp file, Save copies it to a file the user picks. Otherwise
   ''' the opened file already holds every edit.
   ''' </summary>
   Private Sub ToolStrip22_Click(sender As System.Object, e As System.EventArgs) Handles ToolStrip22.Click
      If RecFilePath = Application.StartupPath & "\temp\lishirongqi.rec" Then
         '===============
         '存盘
         '===============
         Dim savefile As New SaveFileDialog

         savefile.Filter = "立式容器数据文件|*.rec"
         savefile.Title = "Save a .rec File"
         savefile.ShowDialog()

         If savefile.FileName <> "" Then
            ' The final True lets the copy overwrite an existing file of that name.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & "\temp\lishirongqi.rec", savefile.FileName, True)
         End If
      Else
         ' An opened record already holds every edit; the temp copy is brought up to it, not
         ' copied over it.
         My.Computer.FileSystem.CopyFile(RecFilePath, Application.StartupPath & "\temp\lishirongqi.rec", True)
      End If
   End Sub

   ''' <summary>
   ''' Each keystroke rewrites the key, so the record always matches the box's current text.
   ''' </summary>
   Private Sub TextBox21HanJieJieTouXiShu_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox21HanJieJieTouXiShu.TextChanged
      Try
         Writeini("筒体数据", "纵向焊接接头系数", CheckDataInTextBox(TextBox21HanJieJieTouXiShu), RecFilePath)
      Catch ex As Exception
         MsgBox(ex.ToString)
      End Try
   End Sub

   Private Sub TextBox10SheJiYaLi_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox10SheJiYaLi.TextChanged
      Try
         Writeini("主体设计参数", "设计压力", CheckDataInTextBox(TextBox10SheJiYaLi), RecFilePath)
      Catch ex As Exception
         MsgBox(ex.ToString)
      End Try
   End Sub

   Private Sub TextBox10SheJiWenDu_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox10SheJiWenDu.TextChanged
      Try
         Writeini("主体设计参数", "设计温度", CheckDataInTextBox(TextBox10SheJiWenDu), RecFilePath)
      Catch ex As Exception
         MsgBox(ex.ToString)
      End Try
   End Sub

   Private Sub TextBox10GongChengZhiJing_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox10GongChengZhiJing.TextChanged
      Try
         Writeini("主体设计参数", "公称直径", CheckDataInTextBox(TextBox10GongChengZhiJing), RecFilePath)
      Catch ex As Exception
         MsgBox(ex.ToString)
      End Try
   End Sub

   Private Sub TextBox10ShiYanYaLi_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox10ShiYanYaLi.TextChanged
      ' An empty or "0" box writes nothing, so the previous test pressure stays in the record
      ' until the calculation derives and writes a new one.
      If TextBox10ShiYanYaLi.Text <> "" And Trim(TextBox10ShiYanYaLi.Text) <> "0" Then
         Try
            Writeini("主体设计参数", "试验压力", CheckDataInTextBox(TextBox10ShiYanYaLi), RecFilePath)
         Catch ex As Exception
            MsgBox(ex.ToString)
         End Try
      End If
   End Sub

   Private Sub TextBox21YeZhuJingYaLi_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox21YeZhuJingYaLi.TextChanged
      Try
         Writeini("筒体数据", "液柱静压力", CheckDataInTextBox(TextBox21YeZhuJingYaLi), RecFilePath)
      Catch ex As Exception
         MsgBox(ex.ToString)
      End Try
   End Sub

   Private Sub TextBox21TongTiChangDu_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox21TongTiChangDu.TextChanged
      Try
         Writeini("筒体数据", "筒体长度", CheckDataInTextBox(TextBox21TongTiChangDu), RecFilePath)
      Catch ex As Exception
         MsgBox(ex.ToString)
      End Try
   End Sub

   Private Sub TextBox21FuShiYuLiang_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox21FuShiYuLiang.TextChanged
      Try
         Writeini("筒体数据", "腐蚀裕量", CheckDataInTextBox(TextBox21FuShiYuLiang), RecFilePath)
      Catch ex As Exception
         MsgBox(ex.ToString)
      End Try
   End Sub

   Private Sub ButtonCopyNormalThickness_Click(sender As System.Object, e As System.EventArgs) Handles ButtonCopyNormalThickness.Click
      Try
         ' The copied value is the one stored under the nominal key, so it reflects the last
         ' computed nominal, not a value typed into the box.
         My.Computer.Clipboard.SetText(Getini("筒体数据", "名义厚度", "", RecFilePath))
         MsgBox("成功复制到剪切板上！")
      Catch ex As Exception
         MsgBox(ex.ToString)
      End Try
   End Sub

   Private Sub ButtonCopyQuality_Click(sender As System.Object, e As System.EventArgs) Handles ButtonCopyQuality.Click
      Try
         ' The weight is copied as stored, rounded by the last calculation to at most two
         ' decimals.
         My.Computer.Clipboard.SetText(Getini("筒体数据", "重量", "", RecFilePath))
         MsgBox("成功复制到剪切板上！")
      Catch ex As Exception
         MsgBox(ex.ToString)
      End Try
   End Sub

End Class
