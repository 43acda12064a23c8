Imports System.IO

''' <summary>
''' The forms that read the database, the factor presets or the vessel record, and the reports they
''' hand to Word (stand-in: the document is written to temp/word-document.txt).
''' </summary>
Public Class DataTests
    ''' <summary>
    ''' The tests look up data/chengzi and the temp folder under this directory, so they depend on
    ''' the program's files sitting beside the test binary.
    ''' </summary>
    Private Shared ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory

    Private Shared Function Report() As String
        Return File.ReadAllText(Path.Combine(Folder, "temp", "word-document.txt"))
    End Function

    <Fact>
    Public Sub GeometryVolumeTimesFactorsIsListedAndSummed()
        Dim form = Opened(Of 几何组合计算)()
        form.ListBoxVgongsi.SelectedItem = "Vz圆柱体积"
        form.TextBoxd1r1.Text = "1000" : form.TextBoxh.Text = "2000"
        form.TextBoxchengzi1.Text = "7850" : form.TextBoxchengzi2.Text = "0.000000001"
        form.Buttonchengzijieguo.PerformClick()
        Assert.Equal(Vyuanzhu(1000, 2000), CDbl(form.TextBoxjihejieguo.Text), 3)
        ' The factors 7850 and 0.000000001 turn the volume into volume × 7.85e-6, the same product
        ' the form shows, compared to 6 decimals while the volume is compared to 3.
        Dim mass As Double = Vyuanzhu(1000, 2000) * 7850 * 0.000000001
        Assert.Equal(mass, CDbl(form.TextBoxchengzijieguo.Text), 6)
        ' Adding positive, then negative, then positive again puts two items in ListBoxzheng and
        ' one, with a leading minus, in ListBoxfu, so the sum is mass + mass − mass = mass.
        form.Buttonaddzheng.PerformClick()
        form.Buttonaddfu.PerformClick()
        form.Buttonaddzheng.PerformClick()
        Assert.Equal(2, form.ListBoxzheng.Items.Count)
        Assert.StartsWith("-", CStr(form.ListBoxfu.Items(0)))
        Assert.Equal(mass, CDbl(form.TextBoxqiuhe.Text), 6)
        ' 直接添加到单项结果框, then 求和= over the single-item list counts it.
        form.TextBoxchengzi5.Text = "1.15"
        ' With factor 5 at 1.15 the single result is mass × 1.15; the empty list from Caught means
        ' the sum button raised no message.
        form.Buttonadddanxaingjieguo1.PerformClick()
        Assert.Empty(Caught(AddressOf form.Buttondanxiangqiuhe.PerformClick))
        Assert.Equal(mass * 1.15, CDbl(form.TextBoxdanxiangqiuhe.Text), 4)
        ' Clearing the formula selection is itself answered with a message, and after that the
        ' result button has no item to work on and refuses.
        Assert.Equal({"错误！"}, Caught(Sub() form.ListBoxVgongsi.SelectedIndex = -1))
        Assert.Equal({"错误！选择一个计算项！"}, Caught(AddressOf form.Buttonchengzijieguo.PerformClick))
    End Sub

    <Fact>
    Public Sub FactorPresetsAreSavedAndListedWhenGeometryOpensAgain()
        ' The test writes into the real preset file, so its text is kept here and put back in
        ' Finally even when an assertion fails; otherwise 2.5 and 42 would stay for every later
        ' run.
        Dim presets As String = Path.Combine(Folder, "data", "chengzi")
        Dim found As String = File.ReadAllText(presets)
        Try
            Dim settings = Opened(Of 乘子设置)()
            ' Row 0, column 2 holds 7850 as found; row 2 is the third factor, whose column 0 value
            ' and column 5 choice are changed below.
            Assert.Equal("7850", settings.DataGridViewChengZi.Rows(0).Cells(2).Value)
            settings.DataGridViewChengZi.Rows(2).Cells(0).Value = "2.5"
            settings.DataGridViewChengZi.Rows(2).Cells(5).Value = "42"
            Assert.Equal({"保存成功！再次打开几何组合计算时生效。"}, Caught(AddressOf settings.ButtonBaoCun.PerformClick))
            ' Only a newly opened geometry form reads the saved presets, so 2.5 becomes factor 3's
            ' value and 42 one of its choices.
            Dim geometry = Opened(Of 几何组合计算)()
            Assert.Equal("2.5", geometry.TextBoxchengzi3.Text)
            Assert.Contains("42", geometry.ComboBoxchengzi3.Items.Cast(Of Object).Select(Function(item) CStr(item)))
            ' Picking a choice from a factor's list copies it into that factor's box.
            geometry.ComboBoxchengzi4.SelectedItem = "4"
            Assert.Equal("4", geometry.TextBoxchengzi4.Text)
            ' A value that is not a number is refused at save, and the ini entry 乘子3/值0 still
            ' holds the 2.5 saved before.
            settings.DataGridViewChengZi.Rows(2).Cells(0).Value = "两"
            Assert.Equal({"请检查数据合法性！"}, Caught(AddressOf settings.ButtonBaoCun.PerformClick))
            Assert.Equal("2.5", Getini("乘子3", "值0", "", presets))
        Finally
            File.WriteAllText(presets, found)
        End Try
    End Sub

    <Fact>
    Public Sub WeightEstimateListsPartsFromTheTablesAndReportsTheTotal()
        Dim form = Opened(Of 设备估重)()
        form.TextBoxTongTiNeiJing.Text = "1000" : form.TextBoxTongTiHouDu.Text = "10"
        form.TextBoxTongTiChangDu.Text = "2000" : form.TextBoxTongTiMiDu.Text = "7850"
        form.ButtonTongTiDengYu.PerformClick()
        ' An inner diameter of 1000 with a wall of 10 gives the outer diameter 1000 + 2·10 = 1020
        ' passed first here; ".##" keeps at most two decimals, as the form shows them.
        Dim shell As String = Format(Vkongxinyuanzhu(1020, 1000, 2000) * 7850 * 0.000000001, ".##")
        Assert.Equal(shell, form.TextBoxTongTiJieGuo.Text)
        form.ButtonTongTiTianJia.PerformClick()
        ' A flange from JB/T4703 table 2: the 1.6MPa raised-face mass of DN300.
        form.ComboBoxSheBeiFaLan.SelectedItem = "1.6MPa"
        ' The cell is made current and its content click is raised by name, the two things a
        ' user's click does.
        form.DataGridViewGuZhong.CurrentCell = form.DataGridViewGuZhong.Item(3, 0)
        Raise(form.DataGridViewGuZhong, "OnCellContentClick", New DataGridViewCellEventArgs(3, 0))
        Assert.Equal("300", form.TextBoxSheBeiFaLanZhiJing.Text)
        Assert.Equal("79.8", form.TextBoxSheBeiFaLanJieGuo.Text)
        form.ButtonSheBeiFaLanTianJia.PerformClick()
        ' A saddle from JB/T4712.1 and a leg from JB/T4712.2.
        form.ComboBoxAnZuo.SelectedItem = "轻型 A   120°"
        form.DataGridViewGuZhong.CurrentCell = form.DataGridViewGuZhong.Item(3, 0)
        Raise(form.DataGridViewGuZhong, "OnCellContentClick", New DataGridViewCellEventArgs(3, 0))
        Assert.Equal("12.8", form.TextBoxAnZuoJieGuo.Text)
        form.ButtonAnZuoTianJia.PerformClick()
        form.ComboBoxZhiTui.SelectedItem = "钢管支柱B/BN"
        form.DataGridViewGuZhong.CurrentCell = form.DataGridViewGuZhong.Item(2, 0)
        Raise(form.DataGridViewGuZhong, "OnCellContentClick", New DataGridViewCellEventArgs(2, 0))
        Assert.Equal("11.8", form.TextBoxTuiZuoJieGuo.Text)
        form.ButtonTuiZuoTianJia.PerformClick()
        ' Shell, flange, saddle and leg make four listed parts, and the total is their sum,
        ' CDbl(shell) + 79.8 + 12.8 + 11.8, checked to 6 decimals.
        Assert.Equal(4, form.ListBoxJieGuo.Items.Count)
        Assert.Equal(CDbl(shell) + 79.8 + 12.8 + 11.8, CDbl(form.TextBoxqiuhe.Text), 6)
        ' An emptied result box is refused when adding.
        form.TextBoxTongTiJieGuo.Text = ""
        Assert.Equal({"确认非空且全为数字!"}, Caught(AddressOf form.ButtonTongTiTianJia.PerformClick))

        ' The name and tag number are taken only when a box loses focus, so the event is raised
        ' after each text is set; the preview's file name is then name, tag and the total in kg.
        form.TextBoxSheBeiMingCheng.Text = "换热器" : Raise(form.TextBoxSheBeiMingCheng, "OnLostFocus", EventArgs.Empty)
        form.TextBoxSheBeiWeiHao.Text = "E-101" : Raise(form.TextBoxSheBeiWeiHao, "OnLostFocus", EventArgs.Empty)
        form.ButtonJiSuanZhongZhong.PerformClick()
        ' Single needs exactly one preview form open, so a preview left open elsewhere fails this
        ' test; this one is closed at the end for the same reason.
        Dim preview = Application.OpenForms.OfType(Of 文本预览).Single()
        Assert.Equal("换热器E-101(" & form.TextBoxqiuhe.Text & "kg)", preview.SaveFileDialog1.FileName)
        Assert.Contains("本设备总质量为：" & form.TextBoxqiuhe.Text, preview.RichTextBox1.Text)
        Assert.Contains("79.8", preview.RichTextBox1.Text)
        ' Saving: the dialog's OK writes the text to the chosen file.
        Dim saved As String = Path.Combine(Path.GetTempPath(), "estimate-" & Guid.NewGuid().ToString() & ".txt")
        preview.SaveFileDialog1.FileName = saved
        Raise(preview.SaveFileDialog1, "OnFileOk", New ComponentModel.CancelEventArgs())
        Assert.Equal(preview.RichTextBox1.Text, File.ReadAllText(saved))
        File.Delete(saved)
        preview.Close()
    End Sub

    <Fact>
    Public Sub ManholeCoverThicknessFromTheForgingsStressAndItsSheet()
        Dim form = Opened(Of 汽包人孔盖厚度计算)()
        Assert.Contains("16Mn", form.ComboBoxCaiLiao.Items.Cast(Of Object).Select(Function(item) CStr(item)))
        form.TextBoxSheJiWenDu.Text = "130"
        form.ComboBoxCaiLiao.SelectedItem = "16Mn"
        ' Choosing 16Mn fills the thickness ranges for that forging, and the first of them, 0～100,
        ' supplies the stresses behind 152.8.
        Assert.Equal({"0　～　100", "100　～　200"}, form.ComboBoxHouDuFanWei.Items.Cast(Of Object).Select(Function(item) CStr(item)))
        form.ComboBoxHouDuFanWei.SelectedIndex = 0
        ' 157 MPa at 100 ℃ and 150 at 150 ℃ give 152.8 at 130 ℃.
        Assert.Equal("152.8", form.TextBoxXuYongYingLi.Text)
        form.ComboBoxLeiXing.SelectedIndex = 0
        form.TextBoxDianPianWaiJing1.Text = "500" : form.TextBoxDianPianNeiJing1.Text = "460"
        form.TextBoxSheJiYaLi.Text = "4" : form.TextBoxMingYiHouDu.Text = "50"
        form.ButtonCal.PerformClick()
        ' Str turns the formatted text back into a number with a leading space: 0.55 · 484 ·
        ' √(4/152.8) = 266.2 · 0.16180 ≈ 43.07, shown as " 43.07"; 50 is at least that, hence 合格.
        Dim minimum As String = Str(Format(0.55 * 484 * Math.Sqrt(4 / 152.8), ".##"))
        Assert.Equal("人孔盖最小厚度为" & minimum & vbNewLine & "输入的名义厚度为50" & vbNewLine & "结论：合格", form.TextBoxJieLun.Text)
        form.ButtonCalSheet.PerformClick()
        Assert.Contains("人孔盖材料：16Mn", Report())
        Assert.Contains("设计温度下许用应力 〔σ〕t (MPa)：152.8", Report())
        Assert.Contains("结论：合格", Report())
        ' An elliptical cover whose short axis is entered first has b/a above 1, for which k1 has
        ' no value.
        form.ComboBoxLeiXing.SelectedIndex = 1
        form.TextBoxDianPianWaiJing2.Text = "600" : form.TextBoxDianPianNeiJing2.Text = "560"
        ' The same check stops both the result and the sheet, so no report is written for these
        ' axes.
        Assert.Equal({"长径和短径数据有误！"}, Caught(AddressOf form.ButtonCal.PerformClick))
        Assert.Equal({"长径和短径数据有误！"}, Caught(AddressOf form.ButtonCalSheet.PerformClick))
        ' In their order and with no nominal thickness entered, the sheet rounds the minimum up.
        form.TextBoxDianPianWaiJing1.Text = "600" : form.TextBoxDianPianNeiJing1.Text = "560"
        form.TextBoxDianPianWaiJing2.Text = "500" : form.TextBoxDianPianNeiJing2.Text = "460"
        form.TextBoxMingYiHouDu.Text = ""
        form.ButtonCalSheet.PerformClick()
        Assert.Contains("人孔盖名义厚度 δn (mm)： 48", Report())
        Assert.Contains("结论：合格", Report())
        ' Chinese numerals are not read as a number, and the message names n.
        form.TextBoxDianPianNeiJing1.Text = "四六零"
        Assert.Equal({"请检查数据n合法性"}, Caught(AddressOf form.ButtonCal.PerformClick))
    End Sub

    <Fact>
    Public Sub ShellThicknessIsWorkedOutThroughTheRecordAndReported()
        Dim form = Opened(Of 内压筒体壁厚计算)()
        ' The form keeps its working values in this record file; each check below reads a key back
        ' through Getini, so renaming a section or key breaks them.
        Dim record As String = Path.Combine(Folder, "temp", "lishirongqi.rec")
        ' Before anything is chosen, the record's material type is 板材.
        Assert.Equal("板材", Getini("筒体数据", "材料类型", "", record))
        form.TextBox10SheJiYaLi.Text = "1.6" : form.TextBox10SheJiWenDu.Text = "100"
        form.TextBox10GongChengZhiJing.Text = "1000" : form.TextBox21HanJieJieTouXiShu.Text = "0.85"
        form.TextBox21FuShiYuLiang.Text = "2" : form.TextBox21TongTiChangDu.Text = "2000"
        ' Choosing the grade writes it to the record at once and fills the stress at the 100 ℃
        ' design temperature, 170 MPa.
        form.ComboBox21CaiLiao.SelectedItem = "16MnR"
        Assert.Equal("170", form.TextBox21SheJiWenDuXuYongYingLi.Text)
        Assert.Equal("16MnR", Getini("筒体数据", "材料", "", record))
        form.ToolStrip32.PerformClick()
        ' 1.6·1000/(2·170·0.85 − 1.6) = 5.57; with C1 0.3 and C2 2 the nominal thickness is 8.
        Assert.Equal("5.57", Getini("筒体数据", "计算厚度", "", record))
        ' 5.57 + 0.3 + 2 = 7.87, which rounds up to 8.
        Assert.Equal("8", Getini("筒体数据", "名义厚度", "", record))
        Assert.Equal("合格", Getini("筒体数据", "结论", "", record))
        Assert.Contains("钢板名义厚度：        8", form.TextBoxJieGuo.Text)
        form.ToolStrip42.PerformClick()
        Assert.Contains("计算厚度 δ = Pc·Di/(2〔σ〕tφ - Pc) (mm)：5.57", Report())
        Assert.Contains("材料：16MnR  板材", Report())
        ' The report prints 0.3 as .3, with no leading zero, so changing how numbers are formatted
        ' breaks this match.
        Assert.Contains("钢板负偏差 C1 (mm)：.3", Report())
        ' A second run at 4 MPa works the nominal thickness and the test pressure out again.
        form.TextBox10SheJiYaLi.Text = "4"
        form.ToolStrip32.PerformClick()
        Assert.Equal("18", Getini("筒体数据", "名义厚度", "", record))
        Assert.Equal("5", Getini("主体设计参数", "试验压力", "", record))
        ' With a record opened (as 打开 sets it), an edit goes to that file and saving keeps it.
        Dim openedRecord As String = Path.Combine(Folder, "temp", "opened.rec")
        File.Copy(record, openedRecord, True)
        ' RecFilePath is a private field reached by reflection, so renaming it breaks this test;
        ' it is set back to the working record before the checks that follow.
        Dim recordPath = form.GetType().GetField("RecFilePath", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        recordPath.SetValue(form, openedRecord)
        form.TextBox21FuShiYuLiang.Text = "3"
        form.ToolStrip22.PerformClick()
        ' The corrosion allowance 3 lands in the opened file, not in the working record.
        Assert.Equal("3", Getini("筒体数据", "腐蚀裕量", "", openedRecord))
        recordPath.SetValue(form, record)
        ' Switching to forgings is written to the record at once and refills the grade list with
        ' forging grades such as 15CrMo.
        form.RadioButton21DuanJian.Checked = True
        Assert.Equal("锻件", Getini("筒体数据", "材料类型", "", record))
        Assert.Contains("15CrMo", form.ComboBox21CaiLiao.Items.Cast(Of Object).Select(Function(item) CStr(item)))
        ' The pressure box is checked as its text changes, so setting "1,6x" already shows the
        ' message.
        Assert.Equal({"请检查数据合法性！"}, Caught(Sub() form.TextBox10SheJiYaLi.Text = "1,6x"))
    End Sub
End Class
