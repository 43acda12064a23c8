''' <summary>
''' Computes the minimum thickness of a manhole cover from gasket dimensions, design pressure and an
''' allowable stress, and judges an entered nominal thickness against it. Load fills the material
''' list from an Access table, and picking a material fills the thickness ranges. Picking a range
''' then interpolates the stress at the design temperature into TextBoxXuYongYingLi. Because each
''' handler reads the controls left by the one before, the design temperature must be entered before
''' the material is chosen, and the material before the range. ButtonCal shows the result, and
''' ButtonCalSheet repeats the same steps and also fills a Word template through module-level
''' helpers.
''' </summary>
Public Class 汽包人孔盖厚度计算

    ''' <summary>
    ''' The one connection every handler on the form queries, opened on the db.mdb file under the
    ''' data folder beside the executable.
    ''' </summary>
    Dim accdb = New DB.OptAccess(Application.StartupPath + "\data\db.mdb", "瀱?.樑蒎鱒4貌7讱辁")
    Private Sub 汽包人孔盖厚度计算_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' Lists only grades from rows with 厚度级别 = 1 and 类型 'dj'. The other thickness rows of a
            ' grade are fetched by grade in the later handlers.
            Dim DT As DataTable = accdb.GetDataTable("SELECT 钢号 FROM GB150材料表 WHERE 厚度级别 = 1 AND 类型 LIKE 'dj';")
            ComboBoxCaiLiao.Items.Clear()
            For i = 0 To DT.Rows.Count - 1
                ' Each item is the raw cell value, and SelectedItem is later converted back to a
                ' string for the query.
                ComboBoxCaiLiao.Items.Add(DT.Rows(i).Item(0))
            Next
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the thickness-range list for the chosen grade. It reads the design temperature at this
    ''' moment, so changing the temperature afterwards leaves stale ranges until the material is
    ''' picked again; Val of an empty box gives 0.
    ''' </summary>
    Private Sub ComboBoxCaiLiao_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxCaiLiao.SelectedIndexChanged
        Dim SheJiWenDu As Double
        SheJiWenDu = Val(TextBoxSheJiWenDu.Text)
        Dim Down As String
        Dim Up As String
        ' Down and Up are column names, not numbers, and they are spliced straight into the SELECT
        ' list below.
        Down = GetDownTemperatureBound(SheJiWenDu)
        Up = GetUpTemperatureBound(SheJiWenDu)
        ' Fetches every thickness row of the grade with both bracketing temperature columns, so
        ' one query serves both range listing and stress lookup. The grade text has its quotes
        ' doubled before it goes into the LIKE pattern.
        Dim str As String = "SELECT 屈服强度,T20,厚度下限,厚度上限," & Down & "," & Up _
             & " FROM GB150材料表 WHERE 钢号 LIKE '" & Replace(Convert.ToString(ComboBoxCaiLiao.SelectedItem), "'", "''") & "'  AND 类型 LIKE 'dj';"    ''2-2一次性查询，给下一步计算带来方便
        Dim dt As DataTable = accdb.GetDataTable(str)
        Dim i As Integer
        '-----------厚度范围
        ComboBoxHouDuFanWei.Items.Clear()
        ' Set after Clear, so the box shows a prompt rather than a stale range.
        ComboBoxHouDuFanWei.Text = "选择厚度范围"
        For i = 0 To dt.Rows.Count - 1
            ' Items are added in row order, and ComboBoxHouDuFanWei.SelectedIndex is later used as
            ' a row index into the same query's result.
            ComboBoxHouDuFanWei.Items.Add(dt.Rows(i).Item("厚度下限") & "　～　" & dt.Rows(i).Item("厚度上限"))
        Next
    End Sub

    ''' <summary>
    ''' Reruns the material query rather than keeping the earlier table, because no state is stored
    ''' on the form between handlers.
    ''' </summary>
    Private Sub ComboBoxHouDuFanWei_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxHouDuFanWei.SelectedIndexChanged
        Try
            Dim SheJiWenDu As Double = Val(TextBoxSheJiWenDu.Text)
            Dim Down As String
            Dim Up As String
            Down = GetDownTemperatureBound(SheJiWenDu)
            Up = GetUpTemperatureBound(SheJiWenDu)
            Dim str As String = "SELECT 屈服强度,T20,厚度下限,厚度上限," & Down & "," & Up _
                 & " FROM GB150材料表 WHERE 钢号 LIKE '" & Replace(Convert.ToString(ComboBoxCaiLiao.SelectedItem), "'", "''") & "'  AND 类型 LIKE 'dj';"    ''2-2一次性查询，给下一步计算带来方便
            Dim dt As DataTable = accdb.GetDataTable(str)
            Dim i As Integer
            ' Holds one interpolated stress per thickness row; only the selected row's value is
            ' shown.
            dt.Columns.Add("设计温度许用应力")
            Dim Tup, Tdn As Double
            ' Drops the first character of the column name and parses the rest, so a column named
            ' like T20 yields 20.
            Tdn = Val(Mid(Down, 2, Len(Down)))
            Tup = Val(Mid(Up, 2, Len(Up)))
            For i = 0 To dt.Rows.Count - 1
                ' Interpolates each row between its Down and Up stresses at the design
                ' temperature, using the parsed temperatures as the end points.
                dt.Rows(i)("设计温度许用应力") = ChaZhi(Tdn, Tup, dt.Rows(i)(Down), dt.Rows(i)(Up), SheJiWenDu)
            Next
            ' Assumes the row order still matches the range list filled by the material handler;
            ' the Catch below reports any mismatch or empty result.
            TextBoxXuYongYingLi.Text = dt.Rows(ComboBoxHouDuFanWei.SelectedIndex)("设计温度许用应力")
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        '-----------------折算许用应力
    End Sub

    '计算
    Private Sub ButtonCal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCal.Click
        ' All values start at 0. Case 0 never sets hd, ND1 or ND2, and Case 1 never sets Dd.
        Dim Br, Ba, k1, ND, ND1, ND2, Dd, YJWJ2, YJWJ, YJNJ2, YJNJ, HoudZS, result, mingyihoud, hd As Double
        ' Index 0 is the circular gasket and 1 the elliptical one, matching the label changes in
        ' ComboBoxLeiXing_SelectedIndexChanged.
        Select Case ComboBoxLeiXing.SelectedIndex
            Case -1
                MsgBox("请选择类型！")
            Case 0
                If IsNumeric(TextBoxDianPianWaiJing1.Text) Then
                    YJWJ = CDbl(TextBoxDianPianWaiJing1.Text)
                Else
                    MsgBox("请检查数据n合法性")
                    Exit Sub
                End If
                If IsNumeric(TextBoxDianPianNeiJing1.Text) Then
                    YJNJ = CDbl(TextBoxDianPianNeiJing1.Text)
                Else
                    MsgBox("请检查数据n合法性")
                    Exit Sub
                End If
                'bb**********************************************************************************************************
                Br = (YJWJ - YJNJ) / 2
                ' Rejects an inner diameter larger than the outer diameter; equal diameters pass
                ' with zero width.
                If Br < 0 Then
                    MsgBox("内径和外径数据有误！")
                    Exit Sub
                End If
                HoudZS = Br
                ' ND is half the contact width HoudZS, which equals Br.
                ND = HoudZS / 2
                ' At or below 6.4 the effective width equals ND; above it the width is 2.53√ND.
                ' For example, diameters 500/470 give Br 15, ND 7.5 and Ba 2.53·2.739 ≈ 6.93.
                If ND <= 6.4 Then
                    Ba = ND
                Else
                    Ba = 2.53 * ND ^ 0.5
                End If
                '---计算压紧力作用中心圆直径
                If ND <= 6.4 Then
                    ' Small widths use the mean gasket diameter, and wider ones use the outer
                    ' diameter minus twice Ba. So 500/480 gives Dd 490, while 500/470 gives 500 −
                    ' 13.86 ≈ 486.14.
                    Dd = (YJWJ + YJNJ) / 2
                Else
                    Dd = YJWJ - (2 * Ba)
                End If
                '--------------k1
                k1 = 1
                '------------最小厚度
                result = 0.55 * k1 * Dd * (Val(TextBoxSheJiYaLi.Text) / Val(TextBoxXuYongYingLi.Text)) ^ 0.5
                ' With no nominal thickness entered, only the minimum is reported and no verdict
                ' is given.
                If TextBoxMingYiHouDu.Text = "" Then
                    TextBoxJieLun.Text = "人孔盖最小厚度为" & Str(Format(result, ".##"))
                Else
                    mingyihoud = Val(TextBoxMingYiHouDu.Text)
                    ' Compares against the unrounded result, while the text shows it rounded to
                    ' two decimals.
                    If mingyihoud < result Then
                        TextBoxJieLun.Text = "" '不合格
                        TextBoxJieLun.Text = "人孔盖最小厚度为" & Str(Format(result, ".##")) & vbNewLine & "输入的名义厚度为" & TextBoxMingYiHouDu.Text & vbNewLine & "结论：不合格"
                    Else
                        TextBoxJieLun.Text = "" '合格
                        TextBoxJieLun.Text = "人孔盖最小厚度为" & Str(Format(result, ".##")) & vbNewLine & "输入的名义厚度为" & TextBoxMingYiHouDu.Text & vbNewLine & "结论：合格"
                    End If
                End If
            ' The effective width is taken from the long-axis pair only; the short-axis pair only
            ' moves ND2.
            Case 1
                If IsNumeric(TextBoxDianPianWaiJing1.Text) Then
                    YJWJ = CDbl(TextBoxDianPianWaiJing1.Text)
                Else
                    MsgBox("请检查数据n合法性")
                    Exit Sub
                End If
                If IsNumeric(TextBoxDianPianNeiJing1.Text) Then
                    YJNJ = CDbl(TextBoxDianPianNeiJing1.Text)
                Else
                    MsgBox("请检查数据n合法性")
                    Exit Sub
                End If
                If IsNumeric(TextBoxDianPianWaiJing2.Text) Then
                    YJWJ2 = CDbl(TextBoxDianPianWaiJing2.Text)
                Else
                    MsgBox("请检查数据n合法性")
                    Exit Sub
                End If
                If IsNumeric(TextBoxDianPianNeiJing2.Text) Then
                    YJNJ2 = CDbl(TextBoxDianPianNeiJing2.Text)
                Else
                    MsgBox("请检查数据n合法性")
                    Exit Sub
                End If
                'bb**********************************************************************************************************
                Br = (YJWJ - YJNJ) / 2
                If Br < 0 Then
                    MsgBox("内径和外径数据有误！")
                    Exit Sub
                End If
                HoudZS = Br
                ND = HoudZS / 2
                If ND <= 6.4 Then
                    Ba = ND
                Else
                    Ba = 2.53 * ND ^ 0.5
                End If
                '---计算压紧力作用中心圆直径
                If ND <= 6.4 Then
                    ' Same diameter rule as the circular case, applied to each axis with the
                    ' shared Ba.
                    ND1 = (YJWJ + YJNJ) / 2
                    ND2 = (YJWJ2 + YJNJ2) / 2
                Else
                    ND1 = YJWJ - (2 * Ba)
                    ND2 = YJWJ2 - (2 * Ba)
                End If
                'b/a
                hd = ND2 / ND1
                ' k1 is given only for b/a from 0.5 to 1, so axes outside that range, or swapped, are
                ' refused.
                If hd < 0.5 Or hd > 1 Then
                    MsgBox("长径和短径数据有误！")
                    Exit Sub
                End If
                '--------------k1
                If hd = 1 Then k1 = 1
                ' Strict bounds leave 1, 0.75 and 0.5 to the exact assignments, so each hd in
                ' [0.5, 1] sets k1 exactly once.
                If hd < 1 And hd > 0.75 Then
                    k1 = ChaZhi(1, 0.75, 1, 1.15, hd) '插值
                End If
                If hd = 0.75 Then k1 = 1.15
                If hd < 0.75 And hd > 0.5 Then
                    ' Second segment: k1 runs from 1.15 at hd 0.75 to 1.3 at hd 0.5.
                    k1 = ChaZhi(0.75, 0.5, 1.15, 1.3, hd)
                End If
                If hd = 0.5 Then k1 = 1.3
                '------------最小厚度
                result = 0.55 * k1 * ND2 * (Val(TextBoxSheJiYaLi.Text) / Val(TextBoxXuYongYingLi.Text)) ^ 0.5
                If TextBoxMingYiHouDu.Text = "" Then
                    TextBoxJieLun.Text = "人孔盖最小厚度为" & Str(Format(result, ".##"))
                Else
                    mingyihoud = Val(TextBoxMingYiHouDu.Text)
                    If mingyihoud < result Then
                        TextBoxJieLun.Text = "" '不合格
                        TextBoxJieLun.Text = "人孔盖最小厚度为" & Str(Format(result, ".##")) & vbNewLine & "输入的名义厚度为" & TextBoxMingYiHouDu.Text & vbNewLine & "结论：不合格"
                    Else
                        TextBoxJieLun.Text = "" '合格
                        TextBoxJieLun.Text = "人孔盖最小厚度为" & Str(Format(result, ".##")) & vbNewLine & "输入的名义厚度为" & TextBoxMingYiHouDu.Text & vbNewLine & "结论：合格"
                    End If
                End If
            Case Else
                MsgBox("错误！")
        End Select
        'bb*****************************************************************************
    End Sub

    ''' <summary>
    ''' Shows the second gasket inputs only for the elliptical type, and relabels the first pair as
    ''' the long axis. ButtonCal and ButtonCalSheet read the second pair only in Case 1.
    ''' </summary>
    Private Sub ComboBoxLeiXing_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxLeiXing.SelectedIndexChanged
        If ComboBoxLeiXing.SelectedIndex = 0 Then
            Label4.Text = "垫片内直径      (mm):"
            Label3.Text = "垫片外直径      (mm):"
            Label8.Visible = False
            Label7.Visible = False
            TextBoxDianPianNeiJing2.Visible = False
            TextBoxDianPianWaiJing2.Visible = False
        End If
        If ComboBoxLeiXing.SelectedIndex = 1 Then
            Label4.Text = "垫片(长径)内直径(mm):"
            Label3.Text = "垫片(长径)外直径(mm):"
            Label8.Text = "垫片(短径)内直径(mm):"
            Label7.Text = "垫片(短径)外直径(mm):"
            Label8.Visible = True
            Label7.Visible = True
            TextBoxDianPianNeiJing2.Visible = True
            TextBoxDianPianWaiJing2.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Same calculation as ButtonCal, then writes the inputs, intermediates and verdict into a Word
    ''' document built from the 人孔盖厚度 template.
    ''' </summary>
    Private Sub ButtonCalSheet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCalSheet.Click
        Dim Br, Ba, k1, ND, ND1, ND2, Dd, YJWJ2, YJWJ, YJNJ2, YJNJ, HoudZS, result, mingyihoud, hd As Double

        Select Case ComboBoxLeiXing.SelectedIndex
            Case -1
                MsgBox("请选择类型！")
            Case 0
                If IsNumeric(TextBoxDianPianWaiJing1.Text) Then
                    YJWJ = CDbl(TextBoxDianPianWaiJing1.Text)
                Else
                    MsgBox("请检查数据n合法性")
                    Exit Sub
                End If
                If IsNumeric(TextBoxDianPianNeiJing1.Text) Then
                    YJNJ = CDbl(TextBoxDianPianNeiJing1.Text)
                Else
                    MsgBox("请检查数据n合法性")
                    Exit Sub
                End If
                'bb**********************************************************************************************************
                Br = (YJWJ - YJNJ) / 2
                If Br < 0 Then
                    MsgBox("内径和外径数据有误！")
                    Exit Sub
                End If
                HoudZS = Br
                ND = HoudZS / 2
                If ND <= 6.4 Then
                    Ba = ND
                Else
                    Ba = 2.53 * ND ^ 0.5
                End If
                '---计算压紧力作用中心圆直径
                If ND <= 6.4 Then
                    Dd = (YJWJ + YJNJ) / 2
                Else
                    Dd = YJWJ - (2 * Ba)
                End If
                '--------------k1
                k1 = 1
                '------------最小厚度
                result = 0.55 * k1 * Dd * (Val(TextBoxSheJiYaLi.Text) / Val(TextBoxXuYongYingLi.Text)) ^ 0.5
                ' Assigning the formatted text back to the Double rounds it to two decimals. The
                ' verdict, comparison and report all then use the rounded value, e.g. 26.9536
                ' becomes 26.95.
                result = Format(result, ".##")
                If TextBoxMingYiHouDu.Text = "" Then
                    ' With no nominal thickness entered, the value NormalThicknessCal returns for
                    ' the rounded minimum feeds the report's nominal thickness and allowable
                    ' pressure.
                    mingyihoud = NormalThicknessCal(result, 0, 0) '名义厚度
                    TextBoxJieLun.Text = "人孔盖最小厚度为" & Str(Format(result, ".##"))
                Else
                    mingyihoud = Val(TextBoxMingYiHouDu.Text)
                    If mingyihoud < result Then
                        TextBoxJieLun.Text = "" '不合格
                        TextBoxJieLun.Text = "人孔盖最小厚度为" & Str(result) & vbNewLine & "输入的名义厚度为" & TextBoxMingYiHouDu.Text & vbNewLine & "结论：不合格"
                    Else
                        TextBoxJieLun.Text = "" '合格
                        TextBoxJieLun.Text = "人孔盖最小厚度为" & Str(result) & vbNewLine & "输入的名义厚度为" & TextBoxMingYiHouDu.Text & vbNewLine & "结论：合格"
                    End If
                End If

                'word**********************************************************************************************************
                Try
                    ' Opens Word, creates a document from the template, fills bookmarks by name,
                    ' then calls ClearWord. Any failure in this chain is shown in a message box
                    ' and the on-screen verdict already written is kept.
                    WordNew()
                    NewDocWithModel(Application.StartupPath & "\dot\人孔盖厚度")
                    ReplaceBookMark("设计压力", Me.TextBoxSheJiYaLi.Text)
                    ReplaceBookMark("设计温度", Me.TextBoxSheJiWenDu.Text)
                    ReplaceBookMark("材料", Me.ComboBoxCaiLiao.SelectedItem)
                    ReplaceBookMark("设计温度下许用应力", Me.TextBoxXuYongYingLi.Text)
                    ReplaceBookMark("类型", Me.ComboBoxLeiXing.Text)
                    ReplaceBookMark("垫片外径", Str(YJWJ))
                    ReplaceBookMark("垫片内径", Str(YJNJ))
                    ReplaceBookMark("垫片接触面宽度", Str(HoudZS))
                    ReplaceBookMark("基本密封宽度", Str(ND))
                    ReplaceBookMark("垫片有效密封宽度", Str(Ba))
                    ReplaceBookMark("垫片压紧力作用中心圆直径（圆）", Str(Dd))
                    ' In the circular case hd is still 0 here, so the report shows 0 for b/a.
                    ReplaceBookMark("b除以a", Str(hd))
                    ReplaceBookMark("系数k1", Str(k1))
                    ReplaceBookMark("孔盖最小厚度", Str(result))
                    ReplaceBookMark("孔盖名义厚度", Str(mingyihoud))
                    Dim zuidazx As Double
                    ' Inverts the thickness formula, since 3.3 ≈ 1/0.55². With nominal 26.95, k1
                    ' 1, Dd 490 and stress 160: (0.055)²·3.3·160 ≈ 1.6, the design pressure that
                    ' produced that thickness.
                    zuidazx = 3.3 * (mingyihoud / k1 / Dd) ^ 2 * Val(TextBoxXuYongYingLi.Text)
                    ReplaceBookMark("最高允许计算压力", Str(zuidazx))
                    ReplaceBookMark("结论备注", "")
                    ' The report verdict repeats the on-screen comparison, here against the
                    ' nominal value that may have come from NormalThicknessCal.
                    If mingyihoud < result Then
                        ReplaceBookMark("结论", "不合格")
                    Else
                        ReplaceBookMark("结论", "合格")
                    End If
                    ClearWord()
                Catch ex As Exception
                    MsgBox(ex.ToString)
                End Try
            Case 1
                If IsNumeric(TextBoxDianPianWaiJing1.Text) Then
                    YJWJ = CDbl(TextBoxDianPianWaiJing1.Text)
                Else
                    MsgBox("请检查数据n合法性")
                    Exit Sub
                End If
                If IsNumeric(TextBoxDianPianNeiJing1.Text) Then
                    YJNJ = CDbl(TextBoxDianPianNeiJing1.Text)
                Else
                    MsgBox("请检查数据n合法性")
                    Exit Sub
                End If
                If IsNumeric(TextBoxDianPianWaiJing2.Text) Then
                    YJWJ2 = CDbl(TextBoxDianPianWaiJing2.Text)
                Else
                    MsgBox("请检查数据n合法性")
                    Exit Sub
                End If
                If IsNumeric(TextBoxDianPianNeiJing2.Text) Then
                    YJNJ2 = CDbl(TextBoxDianPianNeiJing2.Text)
                Else
                    MsgBox("请检查数据n合法性")
                    Exit Sub
                End If
                'bb**********************************************************************************************************
                Br = (YJWJ - YJNJ) / 2
                If Br < 0 Then
                    MsgBox("内径和外径数据有误！")
                    Exit Sub
                End If
                HoudZS = Br
                ND = HoudZS / 2
                If ND <= 6.4 Then
                    Ba = ND
                Else
                    Ba = 2.53 * ND ^ 0.5
                End If
                '---计算压紧力作用中心圆直径
                If ND <= 6.4 Then
                    ND1 = (YJWJ + YJNJ) / 2
                    ND2 = (YJWJ2 + YJNJ2) / 2
                Else
                    ND1 = YJWJ - (2 * Ba)
                    ND2 = YJWJ2 - (2 * Ba)
                End If
                'b/a
                hd = ND2 / ND1
                ' k1 is given only for b/a from 0.5 to 1, so axes outside that range, or swapped, are
                ' refused.
                If hd < 0.5 Or hd > 1 Then
                    MsgBox("长径和短径数据有误！")
                    Exit Sub
                End If
                '--------------k1
                If hd = 1 Then k1 = 1
                If hd < 1 And hd > 0.75 Then
                    k1 = ChaZhi(1, 0.75, 1, 1.15, hd) '插值
                End If
                If hd = 0.75 Then k1 = 1.15
                If hd < 0.75 And hd > 0.5 Then
                    k1 = ChaZhi(0.75, 0.5, 1.15, 1.3, hd)
                End If
                If hd = 0.5 Then k1 = 1.3
                '------------最小厚度
                result = 0.55 * k1 * ND2 * (Val(TextBoxSheJiYaLi.Text) / Val(TextBoxXuYongYingLi.Text)) ^ 0.5
                ' Same two-decimal rounding as the circular case, so the report and the verdict
                ' agree.
                result = Format(result, ".##")
                If TextBoxMingYiHouDu.Text = "" Then
                    mingyihoud = NormalThicknessCal(result, 0, 0) '名义厚度
                    TextBoxJieLun.Text = "人孔盖最小厚度为" & Str(Format(result, ".##"))
                Else
                    mingyihoud = Val(TextBoxMingYiHouDu.Text)
                    If mingyihoud < result Then
                        TextBoxJieLun.Text = "" '不合格
                        TextBoxJieLun.Text = "人孔盖最小厚度为" & Str(Format(result, ".##")) & vbNewLine & "输入的名义厚度为" & TextBoxMingYiHouDu.Text & vbNewLine & "结论：不合格"
                    Else
                        TextBoxJieLun.Text = "" '合格
                        TextBoxJieLun.Text = "人孔盖最小厚度为" & Str(Format(result, ".##")) & vbNewLine & "输入的名义厚度为" & TextBoxMingYiHouDu.Text & vbNewLine & "结论：合格"
                    End If
                End If
                'word**********************************************************************************************************
                Try
                    WordNew()
                    NewDocWithModel(Application.StartupPath & "\dot\人孔盖厚度")
                    ReplaceBookMark("设计压力", Me.TextBoxSheJiYaLi.Text)
                    ReplaceBookMark("设计温度", Me.TextBoxSheJiWenDu.Text)
                    ReplaceBookMark("材料", Me.ComboBoxCaiLiao.SelectedItem)
                    ReplaceBookMark("设计温度下许用应力", Me.TextBoxXuYongYingLi.Text)
                    ReplaceBookMark("类型", Me.ComboBoxLeiXing.Text)
                    ' Long-axis and short-axis values are joined with "/" in one bookmark.
                    ReplaceBookMark("垫片外径", Str(YJWJ) + "/" + Str(YJWJ2))
                    ReplaceBookMark("垫片内径", Str(YJNJ) + "/" + Str(YJNJ2))
                    ReplaceBookMark("垫片接触面宽度", Str(HoudZS))
                    ReplaceBookMark("基本密封宽度", Str(ND))
                    ReplaceBookMark("垫片有效密封宽度", Str(Ba))
                    ' The elliptical template takes the long and short diameters in separate
                    ' bookmarks instead of the single circular diameter.
                    ReplaceBookMark("垫片压紧力作用中心圆直径（椭圆长径）", Str(ND1))
                    ReplaceBookMark("垫片压紧力作用中心圆直径（椭圆短径）", Str(ND2))
                    ReplaceBookMark("b除以a", Str(hd))
                    ReplaceBookMark("系数k1", Str(k1))
                    ReplaceBookMark("孔盖最小厚度", Str(result))
                    ReplaceBookMark("孔盖名义厚度", Str(mingyihoud))
                    Dim zuidazx As Double
                    ' Uses ND2 and the interpolated k1, mirroring the thickness formula of this
                    ' case.
                    zuidazx = 3.3 * (mingyihoud / k1 / ND2) ^ 2 * Val(TextBoxXuYongYingLi.Text)
                    ReplaceBookMark("最高允许计算压力", Str(zuidazx))
                    ReplaceBookMark("结论备注", "")
                    If mingyihoud < result Then
                        ReplaceBookMark("结论", "不合格")
                    Else
                        ReplaceBookMark("结论", "合格")
                    End If
                    ClearWord()
                Catch ex As Exception
                    MsgBox(ex.ToString)
                End Try

            ' Reached only if the type list holds more than two entries.
            Case Else
                MsgBox("错误！")
        End Select
        'bb*****************************************************************************
    End Sub
End Class
