''' <summary>
''' The forms that work on their own: each form is opened as its menu opens it, filled,
''' and its button pressed.
''' </summary>
Public Class FormTests
    <Fact>
    Public Sub InterpolationGivesYBetweenTwoPoints()
        ' Linear interpolation: 147 + (137 − 147) · (130 − 100)/(150 − 100) = 147 − 6 = 141.
        Dim form = Opened(Of 插值计算)()
        form.TextBoxX1.Text = "100" : form.TextBoxY1.Text = "147"
        form.TextBoxX2.Text = "150" : form.TextBoxY2.Text = "137"
        form.TextBoxX.Text = "130"
        form.ButtonJiSuan.PerformClick()
        Assert.Equal("141", form.TextBoxY.Text)
        ' A letter in an input is refused with a message instead of a result.
        form.TextBoxX.Text = "a"
        Assert.Equal({"请检查数据合法性！"}, Caught(AddressOf form.ButtonJiSuan.PerformClick))
    End Sub

    <Fact>
    Public Sub PartitionLaneAreaFollowsTheLayout()
        Dim form = Opened(Of 隔板槽面积计算)()
        ' Choosing a layout loads its picture; for a two-pass triangle the lane area is n′·S·Sn =
        ' 10 · 32 · 44 = 14080.
        form.ComboBoxBuJu.SelectedItem = "二管程三角形排列"
        Assert.NotNull(form.PictureBoxBuJu.Image)
        form.TextBoxNPie1.Text = "10" : form.TextBoxS.Text = "32" : form.TextBoxSn.Text = "44"
        form.ButtonJiSuan.PerformClick()
        Assert.Equal("14080", form.TextBoxAd.Text)
        ' A rotated square spaces the tubes √2·S apart along the lane.
        form.ComboBoxBuJu.SelectedItem = "二管程转角正方形排列"
        form.ButtonJiSuan.PerformClick()
        ' 10 · 1.41421 · 32 · 44 ≈ 19912.13 under the "0.##" format.
        Assert.Equal(Format(10 * Math.Sqrt(2) * 32 * 44, "0.##"), form.TextBoxAd.Text)
        ' Four passes add the second lane: n″·p·Sn′ with p = √3·S for a rotated triangle.
        form.ComboBoxBuJu.SelectedItem = "四管程转角三角形排列"
        ' A four-pass layout enables the count box for the second lane.
        Assert.True(form.TextBoxNPie2.Enabled)
        form.TextBoxNPie2.Text = "6" : form.TextBoxSnPie.Text = "40"
        form.ButtonJiSuan.PerformClick()
        ' √3 · 32 · (10·44 + 6·40) = 55.426 · 680 ≈ 37689.43.
        Assert.Equal(Format(Math.Sqrt(3) * 32 * (10 * 44 + 6 * 40), "0.##"), form.TextBoxAd.Text)
        form.TextBoxS.Text = "3x"
        Assert.Equal({"请检查数据合法性！"}, Caught(AddressOf form.ButtonJiSuan.PerformClick))
    End Sub
End Class

''' <summary>
''' Forms that work out a mass from entered dimensions, keep running totals per column, or show
''' reference tables, figures and texts.
''' </summary>
Public Class MassAndLookUpTests
    <Fact>
    Public Sub FlangeMassComesFromItsDimensions()
        Dim form = Opened(Of 法兰质量)()
        ' O Q K f X1 X2 Y l B h n ρ
        form.TextBoxFaLanPanWaiJing.Text = "400" : form.TextBoxFaLanPanHouDu.Text = "30"
        form.TextBoxTuTaiWaiJing.Text = "300" : form.TextBoxTuTaiGaoDu.Text = "3"
        form.TextBoxFaLanJingDaDuanWaiJing.Text = "260" : form.TextBoxFaLanJingXiaoDuanWaiJing.Text = "240"
        form.TextBoxFaLanGaoDu.Text = "80" : form.TextBoxFaLanZhiDuanChangDu.Text = "20"
        form.TextBoxFaLanNeiJing.Text = "200" : form.TextBoxLuoShuanKongZhiJing.Text = "18"
        form.TextBoxLuoShuanKongShu.Text = "12" : form.TextBoxJinShuMiDu.Text = "7850"
        form.ButtonFaLanZhiLiang.PerformClick()
        ' The taper's 30 equals Y − Q − l = 80 − 30 − 20, the bore's 83 equals Y + f = 80 + 3, and
        ' each of the 12 bolt holes is taken over the plate thickness Q = 30.
        Dim volume As Double = Vyuanzhu(300, 3) + Vyuanzhu(400, 30) + Vyuantai(260, 240, 30) + Vyuanzhu(240, 20) - Vyuanzhu(200, 83) - 12 * Vyuanzhu(18, 30)
        Assert.Equal(Format(volume * 0.000000001 * 7850, ".##"), form.TextBoxFaLanZhiLiang.Text)
        ' A letter o in place of a zero is refused, and the message names Y, the hub height in the
        ' legend above.
        form.TextBoxFaLanGaoDu.Text = "8o"
        Assert.Equal({"请检查数据Y合法性"}, Caught(AddressOf form.ButtonFaLanZhiLiang.PerformClick))
    End Sub

    <Fact>
    Public Sub ThickWallPipeMassIsTheSteppedOutsideLessTheBore()
        Dim form = Opened(Of 厚壁管质量)()
        form.TextBoxNeiJing1.Text = "50" : form.TextBoxXiaoDuanWaiJing1.Text = "100" : form.TextBoxDaDuanWaiJing1.Text = "120"
        form.TextBoxXiaoDuanZhiDuanChangDu1.Text = "100" : form.TextBoxZuiDuanChangDu1.Text = "50" : form.TextBoxZongChangDu1.Text = "300"
        form.TextBoxJinShuMiDu1.Text = "7850"
        form.ButtonHouBiGuanZhiLiang1.PerformClick()
        ' By hand: small end π/4·100²·100, taper π·50/3·(50²+60²+50·60), large end π/4·120²·150,
        ' less the bore π/4·50²·300: 2369283 mm³, ×7850e-9 gives 18.6 kg.
        Assert.Equal(" 18.6", form.TextBoxHouBiGuanZhiLiang1.Text)
        ' A density of 0 gives a zero mass, shown as " 0" with the same leading space as the
        ' figure above.
        form.TextBoxJinShuMiDu1.Text = "0"
        form.ButtonHouBiGuanZhiLiang1.PerformClick()
        Assert.Equal(" 0", form.TextBoxHouBiGuanZhiLiang1.Text)
        ' An empty total length is refused, and the message names l.
        form.TextBoxZongChangDu1.Text = ""
        Assert.Equal({"请检查数据l合法性"}, Caught(AddressOf form.ButtonHouBiGuanZhiLiang1.PerformClick))
    End Sub

    <Fact>
    Public Sub ClassifiedRecordsAreListedAndSummedPerColumn()
        Dim form = Opened(Of 分类记录求和)()
        form.TextBoxZhiliang3.Text = "12.5"
        ' Enter in the mass box adds the value to column 3's list and total, so a key press is
        ' raised after each text is set.
        Raise(form.TextBoxZhiliang3, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        form.TextBoxZhiliang3.Text = "7.5"
        Raise(form.TextBoxZhiliang3, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Assert.Equal({"12.5", "7.5"}, form.ListBox3.Items.Cast(Of String))
        ' 12.5 + 7.5 = 20, shown with a leading space; column 2's total is untouched and stays
        ' empty.
        Assert.Equal(" 20", form.TextBoxZhongLiang3.Text)
        ' "1,000" is read as 1000, bringing the total to 1020.
        form.TextBoxZhiliang3.Text = "1,000"
        Raise(form.TextBoxZhiliang3, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Assert.Equal(" 1020", form.TextBoxZhongLiang3.Text)
        Assert.Equal("", form.TextBoxZhongLiang2.Text)
        form.TextBoxZhiliang3.Text = "x"
        Assert.Equal({"请检查数据正确性！"}, Caught(Sub() Raise(form.TextBoxZhiliang3, "OnKeyDown", New KeyEventArgs(Keys.Enter))))
        ' Deleting the first item, 12.5, leaves 1020 − 12.5 = 1007.5.
        form.ListBox3.SelectedIndex = 0
        form.ButtonDel3.PerformClick()
        Assert.Equal(" 1007.5", form.TextBoxZhongLiang3.Text)
    End Sub

    <Fact>
    Public Sub TheDictionaryAndTheSharedDriveTermsAndTheCategoryChartAreShown()
        ' Each of these forms shows its content as soon as it opens, with nothing to fill in.
        Assert.Contains("换热器　heat exchanger", Opened(Of 化工机械词典)().RichTextBox1.Text)
        Assert.Contains("公约", Opened(Of 资源共享)().RichTextBox1.Text)
        Assert.NotNull(Opened(Of 类别判定)().PictureBox1.Image)
    End Sub

    <Fact>
    Public Sub GB150ListsEveryRowOrOneGradesRows()
        Dim form = Opened(Of GB150数据)()
        Assert.Contains("16MnR", form.ComboBox21CaiLiao.Items.Cast(Of Object).Select(Function(item) CStr(item)))
        Dim rows As DataTable = form.DataGridView.DataSource
        ' Before any grade is chosen, the grid holds the whole table with its 28 columns and more
        ' rows than there are grades.
        Assert.Equal(28, rows.Columns.Count)
        Assert.True(rows.Rows.Count > form.ComboBox21CaiLiao.Items.Count)
        ' Picking one grade narrows the grid to that grade's rows: three for 16MnR, whose T20
        ' values fall 170, 163, 157.
        form.ComboBox21CaiLiao.SelectedItem = "16MnR"
        rows = form.DataGridView.DataSource
        Assert.Equal({170.0, 163.0, 157.0}, rows.Rows.Cast(Of DataRow).Select(Function(row) CDbl(row("T20"))))
        form.RadioButton21DuanJian.Checked = True
        ' The forging radio button refills the grade list, and 15CrMo is the last grade there that
        ' begins with 15.
        Assert.Equal("15CrMo", form.ComboBox21CaiLiao.Items.Cast(Of Object).Select(Function(item) CStr(item)).Last(Function(grade) grade.StartsWith("15")))
        form.RadioButton21GuanCai.Checked = True
        rows = form.DataGridView.DataSource
        Assert.True(rows.Rows.Count > 0)
    End Sub

    <Fact>
    Public Sub JBT4703ShowsTheChosenTableForThePressureClassAndItsFigures()
        Dim form = Opened(Of JBT4703数据)()
        form.ComboBoxSheBeiFaLan.SelectedItem = "1.6MPa"
        Dim rows As DataTable = form.DataGridView.DataSource
        Assert.True(rows.Rows.Count > 0)
        ' Each radio button picks a table, and the pressure class filters its rows: the first
        ' table is filtered on PN, the second on 公称压力（MPa） and it carries flange masses.
        Assert.All(rows.Rows.Cast(Of DataRow), Sub(row) Assert.Equal(1.6, CDbl(row("PN"))))
        form.RadioButton2.Checked = True
        form.ComboBoxSheBeiFaLan.SelectedItem = "6.4MPa"
        rows = form.DataGridView.DataSource
        Assert.Contains("凸面法兰质量", rows.Columns.Cast(Of DataColumn).Select(Function(column) column.ColumnName))
        Assert.All(rows.Rows.Cast(Of DataRow), Sub(row) Assert.Equal(6.4, CDbl(row("公称压力（MPa）"))))
        form.RadioButton3.Checked = True
        form.ComboBoxSheBeiFaLan.SelectedItem = "0.6MPa"
        ' The third radio button gives a new table, not the one shown before.
        Assert.NotSame(rows, form.DataGridView.DataSource)
        ' Moving over LinkLabel4 shows the figure in PictureBox1, and leaving the link hides it
        ' again.
        Raise(form.LinkLabel4, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 1, 1, 0))
        Assert.True(form.PictureBox1.Visible)
        Raise(form.LinkLabel4, "OnMouseLeave", EventArgs.Empty)
        Assert.False(form.PictureBox1.Visible)
    End Sub
End Class
