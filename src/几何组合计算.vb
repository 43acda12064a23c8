''' <summary>
''' Computes a volume or area for the formula picked in ListBoxVgongsi, scales it by user
''' multipliers, and files the scaled values into lists whose totals are summed. Picking a formula
''' shows only the inputs it needs and blanks both results. Any edit to an input reruns jiehejieguo,
''' which writes the shape result, and Buttonchengzijieguo multiplies that result by multipliers 1
''' to 4. The add buttons label the product with the formula's tag and put it in the positive or
''' negative list, after which qiuhejieguo rebuilds the total from both lists; a second stage
''' multiplies the product or that total by multipliers 5 and 6 into a single-item list with its own
''' sum. Multiplier presets come from the data\chengzi settings file at load, and Val reads every
''' numeric box, so blank or non-numeric text counts as 0.
''' </summary>
Public Class 几何组合计算
    ''' <summary>
    ''' Prepares the form before first display: both unit choices start at their first entry, every
    ''' shape input is hidden until a formula is picked, and the six multiplier boxes and their
    ''' preset lists are filled from the settings file.
    ''' </summary>
    Private Sub 几何组合计算_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Setting d2r2 first raises its SelectedIndexChanged, which copies index 0 to
        ' ComboBoxd1r1, so the assignment on the next line sets a value it already holds.
        ComboBoxd2r2.SelectedIndex = 0
        ComboBoxd1r1.SelectedIndex = 0
        ' These five boxes are the only shape inputs; ListBoxVgongsi_SelectedIndexChanged makes
        ' visible the ones the chosen formula reads.
        TextBoxa.Visible = False
        TextBoxb.Visible = False
        TextBoxh.Visible = False
        TextBoxd2r2.Visible = False
        TextBoxd1r1.Visible = False
        ' TextBoxToolTip and ButtonToolTip are helpers defined elsewhere; the first tip describes
        ' the Enter behaviour in TextBoxqiuhe_KeyPress.
        TextBoxToolTip(TextBoxqiuhe, "小功能提示：输入数据后回车可直接添加到单项计算结果框，该功能用于多个数据求和")
        ButtonToolTip(ButtonjihejieguoClipboard, "把数据复制到剪切板上")
        ButtonToolTip(ButtonchengzijieguoClipboard, "把数据复制到剪切板上")
        ButtonToolTip(ButtonqiuheClipboard, "把数据复制到剪切板上")
        ' All six groups share one Try, so a failure while reading one group stops every later
        ' group from loading and the exception text is shown instead.
        Try

            ' Each of the sections 乘子1 to 乘子6 supplies key 值0 as its text box's starting value and
            ' keys 值1 to 值5 as five presets appended to its combo in that order.
            TextBoxchengzi1.Text = Getini("乘子1", "值0", "", Application.StartupPath & "\data\chengzi")
            ComboBoxchengzi1.Items.Add(Getini("乘子1", "值1", "", Application.StartupPath & "\data\chengzi"))
            ComboBoxchengzi1.Items.Add(Getini("乘子1", "值2", "", Application.StartupPath & "\data\chengzi"))
            ComboBoxchengzi1.Items.Add(Getini("乘子1", "值3", "", Application.StartupPath & "\data\chengzi"))
            ComboBoxchengzi1.Items.Add(Getini("乘子1", "值4", "", Application.StartupPath & "\data\chengzi"))
            ComboBoxchengzi1.Items.Add(Getini("乘子1", "值5", "", Application.StartupPath & "\data\chengzi"))

            TextBoxchengzi2.Text = Getini("乘子2", "值0", "", Application.StartupPath & "\data\chengzi")
            ComboBoxchengzi2.Items.Add(Getini("乘子2", "值1", "", Application.StartupPath & "\data\chengzi"))
            ComboBoxchengzi2.Items.Add(Getini("乘子2", "值2", "", Application.StartupPath & "\data\chengzi"))
            ComboBoxchengzi2.Items.Add(Getini("乘子2", "值3", "", Application.StartupPath & "\data\chengzi"))
            ComboBoxchengzi2.Items.Add(Getini("乘子2", "值4", "", Application.StartupPath & "\data\chengzi"))
            ComboBoxchengzi2.Items.Add(Getini("乘子2", "值5", "", Application.StartupPath & "\data\chengzi"))


            TextBoxchengzi3.Text = Getini("乘子3", "值0", "", Application.StartupPath & "\data\chengzi")
            ComboBoxchengzi3.Items.Add(Getini("乘子3", "值1", "", Application.StartupPath & "\data\chengzi"))
            ComboBoxchengzi3.Items.Add(Getini("乘子3", "值2", "", Application.StartupPath & "\data\chengzi"))
            ComboBoxchengzi3.Items.Add(Getini("乘子3", "值3", "", Application.StartupPath & "\data\chengzi"))
            ComboBoxchengzi3.Items.Add(Getini("乘子3", "值4", "", Application.StartupPath & "\data\chengzi"))
            ComboBoxchengzi3.Items.Add(Getini("乘子3", "值5", "", Application.StartupPath & "\data\chengzi"))

            TextBoxchengzi4.Text = Getini("乘子4", "值0", "", Application.StartupPath & "\data\chengzi")
            ComboBoxchengzi4.Items.Add(Getini("乘子4", "值1", "", Application.StartupPath & "\data\chengzi"))
            ComboBoxchengzi4.Items.Add(Getini("乘子4", "值2", "", Application.StartupPath & "\data\chengzi"))
            ComboBoxchengzi4.Items.Add(Getini("乘子4", "值3", "", Application.StartupPath & "\data\chengzi"))
            ComboBoxchengzi4.Items.Add(Getini("乘子4", "值4", "", Application.StartupPath & "\data\chengzi"))
            ComboBoxchengzi4.Items.Add(Getini("乘子4", "值5", "", Application.StartupPath & "\data\chengzi"))

            TextBoxchengzi5.Text = Getini("乘子5", "值0", "", Application.StartupPath & "\data\chengzi")
            ComboBoxchengzi5.Items.Add(Getini("乘子5", "值1", "", Application.StartupPath & "\data\chengzi"))
            ComboBoxchengzi5.Items.Add(Getini("乘子5", "值2", "", Application.StartupPath & "\data\chengzi"))
            ComboBoxchengzi5.Items.Add(Getini("乘子5", "值3", "", Application.StartupPath & "\data\chengzi"))
            ComboBoxchengzi5.Items.Add(Getini("乘子5", "值4", "", Application.StartupPath & "\data\chengzi"))
            ComboBoxchengzi5.Items.Add(Getini("乘子5", "值5", "", Application.StartupPath & "\data\chengzi"))

            TextBoxchengzi6.Text = Getini("乘子6", "值0", "", Application.StartupPath & "\data\chengzi")
            ComboBoxchengzi6.Items.Add(Getini("乘子6", "值1", "", Application.StartupPath & "\data\chengzi"))
            ComboBoxchengzi6.Items.Add(Getini("乘子6", "值2", "", Application.StartupPath & "\data\chengzi"))
            ComboBoxchengzi6.Items.Add(Getini("乘子6", "值3", "", Application.StartupPath & "\data\chengzi"))
            ComboBoxchengzi6.Items.Add(Getini("乘子6", "值4", "", Application.StartupPath & "\data\chengzi"))
            ComboBoxchengzi6.Items.Add(Getini("乘子6", "值5", "", Application.StartupPath & "\data\chengzi"))

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Highlights the whole text on click, the same effect as SelectAll in the other click
    ''' handlers, so typing replaces the old value.
    ''' </summary>
    Private Sub TextBoxchengzi1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxchengzi1.Click
        TextBoxchengzi1.SelectionStart = 0
        TextBoxchengzi1.SelectionLength = TextBoxchengzi1.Text.Length
    End Sub
    Private Sub TextBoxchengzi2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxchengzi2.Click
        TextBoxchengzi2.SelectAll()
    End Sub
    ''' <summary>
    ''' Enter (vbCr in KeyPress) in the first multiplier moves focus to the second one for quick
    ''' entry.
    ''' </summary>
    Private Sub TextBoxchengzi1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxchengzi1.KeyPress
        If e.KeyChar = vbCr Then
            TextBoxchengzi2.Focus()
        End If
    End Sub
    Private Sub TextBoxa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxa.Click
        TextBoxa.SelectAll()
    End Sub
    Private Sub TextBoxb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxb.Click
        TextBoxb.SelectAll()
    End Sub
    Private Sub TextBoxh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxh.Click
        TextBoxh.SelectAll()
    End Sub
    Private Sub TextBoxd2r2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxd2r2.Click
        TextBoxd2r2.SelectAll()
    End Sub
    Private Sub TextBoxd1r1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxd1r1.Click
        TextBoxd1r1.SelectAll()
    End Sub
    Private Sub TextBoxchengzi3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxchengzi3.Click
        TextBoxchengzi3.SelectAll()
    End Sub
    Private Sub TextBoxchengzi5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxchengzi5.Click
        TextBoxchengzi5.SelectAll()
    End Sub
    Private Sub TextBoxchengzi6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxchengzi6.Click
        TextBoxchengzi6.SelectAll()
    End Sub

    Private Sub TextBoxremark_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxremark.Click
        TextBoxremark.SelectAll()
    End Sub
    ''' <summary>
    ''' Reruns jiehejieguo first so the product uses a shape result rebuilt from the current inputs,
    ''' then multiplies it by multipliers 1 to 4; multipliers 5 and 6 are applied only by the
    ''' single-item add buttons.
    ''' </summary>
    Private Sub Buttonchengzijieguo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonchengzijieguo.Click
        jiehejieguo()
        Try
            ' Val turns a blank factor into 0, which zeroes the whole product; e.g. result 6 with
            ' multipliers 2, 1, 1 and 1.5 gives 18.
            TextBoxchengzijieguo.Text = Val(TextBoxjihejieguo.Text) * Val(TextBoxchengzi1.Text) * Val(TextBoxchengzi2.Text) * Val(TextBoxchengzi3.Text) * Val(TextBoxchengzi4.Text)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Chooses the formula by the exact text of the selected ListBoxVgongsi item and writes its
    ''' value to TextBoxjihejieguo, so the case strings must match the list's item texts character
    ''' for character. It runs on every shape-input TextChanged and before each product; with no
    ''' formula selected it reports an error and leaves the result box unchanged.
    ''' </summary>
    Sub jiehejieguo()
        Try
            Select Case ListBoxVgongsi.SelectedItem
                Case "Vc长方体体积"
                    ' The rectangle-based formulas read a, b and h as typed; the unit combo has no
                    ' effect on them.
                    TextBoxjihejieguo.Text = Vchangfangti(Val(TextBoxa.Text), Val(TextBoxb.Text), Val(TextBoxh.Text))
                Case "Vz圆柱体积"
                    ' ComboBoxd1r1 index 0 passes d1r1 and d2r2 as typed, any other index doubles
                    ' them first, so the helper always receives the value in the first choice's
                    ' form: entering 5 with the second choice passes 10. h is never doubled.
                    If ComboBoxd1r1.SelectedIndex = 0 Then
                        TextBoxjihejieguo.Text = Vyuanzhu(Val(TextBoxd1r1.Text), Val(TextBoxh.Text))
                    Else
                        TextBoxjihejieguo.Text = Vyuanzhu(Val(TextBoxd1r1.Text) * 2, Val(TextBoxh.Text))
                    End If
                Case "Vk空心圆柱体积"
                    If ComboBoxd1r1.SelectedIndex = 0 Then
                        TextBoxjihejieguo.Text = Vkongxinyuanzhu(Val(TextBoxd2r2.Text), Val(TextBoxd1r1.Text), Val(TextBoxh.Text))
                    Else
                        TextBoxjihejieguo.Text = Vkongxinyuanzhu(Val(TextBoxd2r2.Text) * 2, Val(TextBoxd1r1.Text) * 2, Val(TextBoxh.Text))
                    End If
                Case "Vt圆台体积"
                    If ComboBoxd1r1.SelectedIndex = 0 Then
                        TextBoxjihejieguo.Text = Vyuantai(Val(TextBoxd2r2.Text), Val(TextBoxd1r1.Text), Val(TextBoxh.Text))
                    Else
                        TextBoxjihejieguo.Text = Vyuantai(Val(TextBoxd2r2.Text) * 2, Val(TextBoxd1r1.Text) * 2, Val(TextBoxh.Text))
                    End If
                Case "Vq球体积"
                    If ComboBoxd1r1.SelectedIndex = 0 Then
                        TextBoxjihejieguo.Text = Vqiu(Val(TextBoxd1r1.Text))
                    Else
                        TextBoxjihejieguo.Text = Vqiu(Val(TextBoxd1r1.Text) * 2)
                    End If
                Case "Vtq标准椭球体积"
                    If ComboBoxd1r1.SelectedIndex = 0 Then
                        TextBoxjihejieguo.Text = Vtuoqiu(Val(TextBoxd1r1.Text))
                    Else
                        TextBoxjihejieguo.Text = Vtuoqiu(Val(TextBoxd1r1.Text) * 2)
                    End If
                Case "Sj矩形面积"
                    TextBoxjihejieguo.Text = Schangfangti(Val(TextBoxa.Text), Val(TextBoxb.Text))
                Case "Sy圆面积"
                    If ComboBoxd1r1.SelectedIndex = 0 Then
                        TextBoxjihejieguo.Text = Syuan(Val(TextBoxd1r1.Text))
                    Else
                        TextBoxjihejieguo.Text = Syuan(Val(TextBoxd1r1.Text) * 2)
                    End If
                Case "Sq球表面积"
                    If ComboBoxd1r1.SelectedIndex = 0 Then
                        TextBoxjihejieguo.Text = Sqiubiaomianji(Val(TextBoxd1r1.Text))
                    Else
                        TextBoxjihejieguo.Text = Sqiubiaomianji(Val(TextBoxd1r1.Text) * 2)
                    End If
                Case "Sz圆柱侧面积"
                    If ComboBoxd1r1.SelectedIndex = 0 Then
                        TextBoxjihejieguo.Text = Syuanzhucemianji(Val(TextBoxd1r1.Text), Val(TextBoxh.Text))
                    Else
                        TextBoxjihejieguo.Text = Syuanzhucemianji(Val(TextBoxd1r1.Text) * 2, Val(TextBoxh.Text))
                    End If
                Case "St圆台侧面积"
                    If ComboBoxd1r1.SelectedIndex = 0 Then
                        TextBoxjihejieguo.Text = Syuantaicemianji(Val(TextBoxd2r2.Text), Val(TextBoxd1r1.Text), Val(TextBoxh.Text))
                    Else
                        TextBoxjihejieguo.Text = Syuantaicemianji(Val(TextBoxd2r2.Text) * 2, Val(TextBoxd1r1.Text) * 2, Val(TextBoxh.Text))
                    End If
                Case "Sg球冠表面积"
                    If ComboBoxd1r1.SelectedIndex = 0 Then
                        TextBoxjihejieguo.Text = Sqiuguanbiaomianji(Val(TextBoxd1r1.Text), Val(TextBoxh.Text))
                    Else
                        TextBoxjihejieguo.Text = Sqiuguanbiaomianji(Val(TextBoxd1r1.Text) * 2, Val(TextBoxh.Text))
                    End If
                Case "St标准椭球表面积"
                    If ComboBoxd1r1.SelectedIndex = 0 Then
                        TextBoxjihejieguo.Text = Stuoqiu(Val(TextBoxd1r1.Text))
                    Else
                        TextBoxjihejieguo.Text = Stuoqiu(Val(TextBoxd1r1.Text) * 2)
                    End If
                ' Reached when nothing is selected as well as for unknown text; Exit Sub skips
                ' writing any result.
                Case Else
                    MsgBox("错误！选择一个计算项！")
                    Exit Sub
            End Select
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Adds the current product to the positive list as "product/tag×m1×m2×m3" using multipliers 1
    ''' to 3, e.g. "18/Vc×2×1×1", where the tag is the leading letters of the formula's text; this
    ''' whole text is what qiuhejieguo later passes to returndouble. A blank product is refused, and
    ''' since picking another formula blanks the product, a product left from the previous formula
    ''' can't be filed under the new tag.
    ''' </summary>
    Private Sub Buttonaddzheng_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonaddzheng.Click
        Try
            If TextBoxchengzijieguo.Text <> "" Then
                Select Case ListBoxVgongsi.SelectedItem
                    Case "Vc长方体体积"
                        ListBoxzheng.Items.Add(TextBoxchengzijieguo.Text + "/Vc×" + TextBoxchengzi1.Text + "×" + TextBoxchengzi2.Text + "×" + TextBoxchengzi3.Text)
                    Case "Vz圆柱体积"
                        ListBoxzheng.Items.Add(TextBoxchengzijieguo.Text + "/Vz×" + TextBoxchengzi1.Text + "×" + TextBoxchengzi2.Text + "×" + TextBoxchengzi3.Text)
                    Case "Vk空心圆柱体积"
                        ListBoxzheng.Items.Add(TextBoxchengzijieguo.Text + "/Vk×" + TextBoxchengzi1.Text + "×" + TextBoxchengzi2.Text + "×" + TextBoxchengzi3.Text)
                    Case "Vt圆台体积"
                        ListBoxzheng.Items.Add(TextBoxchengzijieguo.Text + "/Vt×" + TextBoxchengzi1.Text + "×" + TextBoxchengzi2.Text + "×" + TextBoxchengzi3.Text)
                    Case "Sj矩形面积"
                        ListBoxzheng.Items.Add(TextBoxchengzijieguo.Text + "/Sj×" + TextBoxchengzi1.Text + "×" + TextBoxchengzi2.Text + "×" + TextBoxchengzi3.Text)
                    Case "Sy圆面积"
                        ListBoxzheng.Items.Add(TextBoxchengzijieguo.Text + "/Sy×" + TextBoxchengzi1.Text + "×" + TextBoxchengzi2.Text + "×" + TextBoxchengzi3.Text)
                    Case "Sq球表面积"
                        ListBoxzheng.Items.Add(TextBoxchengzijieguo.Text + "/Sq×" + TextBoxchengzi1.Text + "×" + TextBoxchengzi2.Text + "×" + TextBoxchengzi3.Text)
                    Case "Sz圆柱侧面积"
                        ListBoxzheng.Items.Add(TextBoxchengzijieguo.Text + "/Sz×" + TextBoxchengzi1.Text + "×" + TextBoxchengzi2.Text + "×" + TextBoxchengzi3.Text)
                    Case "St圆台侧面积"
                        ListBoxzheng.Items.Add(TextBoxchengzijieguo.Text + "/St×" + TextBoxchengzi1.Text + "×" + TextBoxchengzi2.Text + "×" + TextBoxchengzi3.Text)
                    Case "Sg球冠表面积"
                        ListBoxzheng.Items.Add(TextBoxchengzijieguo.Text + "/Sg×" + TextBoxchengzi1.Text + "×" + TextBoxchengzi2.Text + "×" + TextBoxchengzi3.Text)
                    Case "Vq球体积"
                        ListBoxzheng.Items.Add(TextBoxchengzijieguo.Text + "/Vq×" + TextBoxchengzi1.Text + "×" + TextBoxchengzi2.Text + "×" + TextBoxchengzi3.Text)
                    Case "Vtq标准椭球体积"
                        ListBoxzheng.Items.Add(TextBoxchengzijieguo.Text + "/Vtq×" + TextBoxchengzi1.Text + "×" + TextBoxchengzi2.Text + "×" + TextBoxchengzi3.Text)
                    ' Shares the tag St with St圆台侧面积, so an entry's text alone doesn't show which
                    ' of the two formulas produced it.
                    Case "St标准椭球表面积"
                        ListBoxzheng.Items.Add(TextBoxchengzijieguo.Text + "/St×" + TextBoxchengzi1.Text + "×" + TextBoxchengzi2.Text + "×" + TextBoxchengzi3.Text)
                    Case Else
                        MsgBox("错误！")
                        Exit Sub
                End Select
                ' The total is refreshed only after a successful add; the unknown-formula branch
                ' exits before reaching here.
                qiuhejieguo()
            Else
                MsgBox("不能添加空项！")
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Same as Buttonaddzheng but files into ListBoxfu and prefixes the entry with "-", e.g.
    ''' "-18/Vc×2×1×1". qiuhejieguo adds this list's sum instead of subtracting it, so no sign is
    ''' applied to these entries other than what their own text carries.
    ''' </summary>
    Private Sub Buttonaddfu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonaddfu.Click
        Try
            If TextBoxchengzijieguo.Text <> "" Then
                Select Case ListBoxVgongsi.SelectedItem
                    Case "Vc长方体体积"
                        ListBoxfu.Items.Add("-" + TextBoxchengzijieguo.Text + "/Vc×" + TextBoxchengzi1.Text + "×" + TextBoxchengzi2.Text + "×" + TextBoxchengzi3.Text)
                    Case "Vz圆柱体积"
                        ListBoxfu.Items.Add("-" + TextBoxchengzijieguo.Text + "/Vz×" + TextBoxchengzi1.Text + "×" + TextBoxchengzi2.Text + "×" + TextBoxchengzi3.Text)
                    Case "Vk空心圆柱体积"
                        ListBoxfu.Items.Add("-" + TextBoxchengzijieguo.Text + "/Vk×" + TextBoxchengzi1.Text + "×" + TextBoxchengzi2.Text + "×" + TextBoxchengzi3.Text)
                    Case "Vt圆台体积"
                        ListBoxfu.Items.Add("-" + TextBoxchengzijieguo.Text + "/Vt×" + TextBoxchengzi1.Text + "×" + TextBoxchengzi2.Text + "×" + TextBoxchengzi3.Text)
                    Case "Sj矩形面积"
                        ListBoxfu.Items.Add("-" + TextBoxchengzijieguo.Text + "/Sj×" + TextBoxchengzi1.Text + "×" + TextBoxchengzi2.Text + "×" + TextBoxchengzi3.Text)
                    Case "Sy圆面积"
                        ListBoxfu.Items.Add("-" + TextBoxchengzijieguo.Text + "/Sy×" + TextBoxchengzi1.Text + "×" + TextBoxchengzi2.Text + "×" + TextBoxchengzi3.Text)
                    Case "Sq球表面积"
                        ListBoxfu.Items.Add("-" + TextBoxchengzijieguo.Text + "/Sq×" + TextBoxchengzi1.Text + "×" + TextBoxchengzi2.Text + "×" + TextBoxchengzi3.Text)
                    Case "Sz圆柱侧面积"
                        ListBoxfu.Items.Add("-" + TextBoxchengzijieguo.Text + "/Sz×" + TextBoxchengzi1.Text + "×" + TextBoxchengzi2.Text + "×" + TextBoxchengzi3.Text)
                    Case "St圆台侧面积"
                        ListBoxfu.Items.Add("-" + TextBoxchengzijieguo.Text + "/St×" + TextBoxchengzi1.Text + "×" + TextBoxchengzi2.Text + "×" + TextBoxchengzi3.Text)
                    Case "Sg球冠表面积"
                        ListBoxfu.Items.Add("-" + TextBoxchengzijieguo.Text + "/Sg×" + TextBoxchengzi1.Text + "×" + TextBoxchengzi2.Text + "×" + TextBoxchengzi3.Text)
                    Case "Vq球体积"
                        ListBoxfu.Items.Add("-" + TextBoxchengzijieguo.Text + "/Vq×" + TextBoxchengzi1.Text + "×" + TextBoxchengzi2.Text + "×" + TextBoxchengzi3.Text)
                    Case "Vtq标准椭球体积"
                        ListBoxfu.Items.Add("-" + TextBoxchengzijieguo.Text + "/Vtq×" + TextBoxchengzi1.Text + "×" + TextBoxchengzi2.Text + "×" + TextBoxchengzi3.Text)
                    Case "St标准椭球表面积"
                        ListBoxfu.Items.Add("-" + TextBoxchengzijieguo.Text + "/St×" + TextBoxchengzi1.Text + "×" + TextBoxchengzi2.Text + "×" + TextBoxchengzi3.Text)
                    Case Else
                        MsgBox("错误！")
                        Exit Sub
                End Select
                qiuhejieguo()
            Else
                MsgBox("不能添加空项！")
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Builds a single-item entry from the current product times multipliers 5 and 6, labelled with
    ''' the remark: product 18, multipliers 2 and 1 and remark "A" give " 36/A×2×1". Str puts a
    ''' leading space before a non-negative number and always writes "." as the decimal mark.
    ''' </summary>
    Private Sub Buttonadddanxaingjieguo1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonadddanxaingjieguo1.Click
        Try
            If TextBoxchengzijieguo.Text <> "" Then
                ' All three factors go through Val, so a blank multiplier 5 or 6 makes the entry's
                ' value 0 while its label still shows the blank.
                ListBoxdanxiangjieguo.Items.Add(Str(Val(TextBoxchengzijieguo.Text) * Val(TextBoxchengzi5.Text) * Val(TextBoxchengzi6.Text)) + "/" + TextBoxremark.Text + "×" + TextBoxchengzi5.Text + "×" + TextBoxchengzi6.Text)
            Else
                MsgBox("不能添加空项！")
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    Private Sub Buttonadddanxaingjieguo2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonadddanxaingjieguo2.Click
        ' Refreshes the total first so the entry uses the current lists. If both lists are empty,
        ' qiuhejieguo blanks the total and the entry is built from 0.
        qiuhejieguo()
        Try
            ' Same entry format as Buttonadddanxaingjieguo1, but it starts from the combined total
            ' of both lists instead of the single product.
            ListBoxdanxiangjieguo.Items.Add(Str(Val(TextBoxqiuhe.Text) * Val(TextBoxchengzi5.Text) * Val(TextBoxchengzi6.Text)) + "/" + TextBoxremark.Text + "×" + TextBoxchengzi5.Text + "×" + TextBoxchengzi6.Text)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds TextBoxqiuhe from scratch on each call by running returndouble over every entry of
    ''' both lists, so the result never depends on an earlier total; every add, delete and clear of
    ''' those lists calls it again to keep the box in step. Both partial sums start at 0 as Doubles.
    ''' </summary>
    Sub qiuhejieguo()
        Dim zhenghe As Double
        Dim fuhe As Double
        Try
            Dim i As Int32
            ' With both lists empty the total is blanked, so no total of removed items is left.
            If ListBoxzheng.Items.Count = 0 And ListBoxfu.Items.Count = 0 Then
                MsgBox("没有项目可求和！")
                TextBoxqiuhe.Text = ""
                Exit Sub
            End If
            If ListBoxzheng.Items.Count <> 0 Then
                For i = 0 To ListBoxzheng.Items.Count - 1
                    ' Each entry's full text, tag and multipliers included, is handed to
                    ' returndouble.
                    zhenghe = zhenghe + returndouble(ListBoxzheng.Items.Item(i))
                Next
            End If
            If ListBoxfu.Items.Count <> 0 Then
                For i = 0 To ListBoxfu.Items.Count - 1
                    fuhe = fuhe + returndouble(ListBoxfu.Items.Item(i))
                Next

            End If
            ' The two partial sums are simply added: if returndouble yields 18 and 6 for the
            ' positive entries and -4 for the negative one, the box shows " 20", with Str's
            ' leading space.
            TextBoxqiuhe.Text = Str(zhenghe + fuhe)

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Sums the single-item list with returndouble into TextBoxdanxiangqiuhe; on an empty list it
    ''' shows a message and leaves the old total in place. Adding, deleting or clearing entries does
    ''' not rerun this, so the total is current only right after the button is pressed.
    ''' </summary>
    Private Sub Buttondanxiangqiuhe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttondanxiangqiuhe.Click
        Try
            Dim i As Int32
            Dim danxiangqiuhe As Double
            If ListBoxdanxiangjieguo.Items.Count = 0 Then
                MsgBox("没有项目可求和！")
                Exit Sub
            End If
            For i = 0 To ListBoxdanxiangjieguo.Items.Count - 1
                danxiangqiuhe = danxiangqiuhe + returndouble(ListBoxdanxiangjieguo.Items.Item(i))
                ' The box is written on each pass, so if a later entry throws, it still shows the
                ' partial sum of the entries before it.
                TextBoxdanxiangqiuhe.Text = Str(danxiangqiuhe)

            Next
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' The two unit combos mirror each other; once both hold the same index, the copy back assigns
    ''' an unchanged value and the pair settles. jiehejieguo reads only ComboBoxd1r1, and changing
    ''' the unit does not recompute the shape result until an input changes or the product button is
    ''' pressed.
    ''' </summary>
    Private Sub ComboBoxd1r1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxd1r1.SelectedIndexChanged
        Try
            ComboBoxd2r2.SelectedIndex = ComboBoxd1r1.SelectedIndex
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub ComboBoxd2r2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxd2r2.SelectedIndexChanged
        Try
            ComboBoxd1r1.SelectedIndex = ComboBoxd2r2.SelectedIndex
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    Private Sub Buttondelzheng_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttondelzheng.Click
        ' The total is worked out again from the items left.
        If ListBoxzheng.SelectedIndex <> -1 Then
            ListBoxzheng.Items.RemoveAt(ListBoxzheng.SelectedIndex)
            qiuhejieguo()
        Else
            MsgBox("选中删除项！")
        End If
    End Sub
    Private Sub Buttondelfu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttondelfu.Click
        ' Same as Buttondelzheng for the negative list: removes the selected entry and recomputes
        ' the total from what is left.
        If ListBoxfu.SelectedIndex <> -1 Then
            ListBoxfu.Items.RemoveAt(ListBoxfu.SelectedIndex)
            qiuhejieguo()
        Else
            MsgBox("选中删除项！")
        End If
    End Sub
    ''' <summary>
    ''' Unlike the other two delete buttons this recomputes nothing; the single-item sum updates
    ''' only through Buttondanxiangqiuhe.
    ''' </summary>
    Private Sub Buttondeldanxiang_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttondeldanxiang.Click
        If ListBoxdanxiangjieguo.SelectedIndex <> -1 Then
            ListBoxdanxiangjieguo.Items.RemoveAt(ListBoxdanxiangjieguo.SelectedIndex)
        Else
            MsgBox("选中删除项！")
        End If
    End Sub
    ''' <summary>
    ''' Blanks both results first so numbers from the previous formula can't be added under the new
    ''' tag, then shows the formula's diagram and makes visible exactly the inputs jiehejieguo reads
    ''' for it. Hidden boxes keep their text, and the shape result stays blank until an input
    ''' changes or the product button reruns jiehejieguo.
    ''' </summary>
    Private Sub ListBoxVgongsi_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxVgongsi.SelectedIndexChanged
        Try
            TextBoxjihejieguo.Text = ""
            TextBoxchengzijieguo.Text = ""
            Select Case ListBoxVgongsi.SelectedItem
                Case "Vc长方体体积"
                    PictureBox.Image = My.Resources.长方体示意图
                    TextBoxa.Visible = True
                    TextBoxb.Visible = True
                    TextBoxh.Visible = True
                    TextBoxd2r2.Visible = False
                    TextBoxd1r1.Visible = False
                Case "Vz圆柱体积"
                    PictureBox.Image = My.Resources.圆柱体示意图
                    TextBoxa.Visible = False
                    TextBoxb.Visible = False
                    TextBoxh.Visible = True
                    TextBoxd1r1.Visible = True
                    TextBoxd2r2.Visible = False

                Case "Vk空心圆柱体积"
                    PictureBox.Image = My.Resources.空心圆柱示意图
                    TextBoxa.Visible = False
                    TextBoxb.Visible = False
                    TextBoxh.Visible = True
                    TextBoxd1r1.Visible = True
                    TextBoxd2r2.Visible = True
                Case "Vt圆台体积"
                    PictureBox.Image = My.Resources.圆台示意图
                    TextBoxa.Visible = False
                    TextBoxb.Visible = False
                    TextBoxh.Visible = True
                    TextBoxd1r1.Visible = True
                    TextBoxd2r2.Visible = True
                Case "Vq球体积"
                    PictureBox.Image = My.Resources.球体示意图
                    TextBoxa.Visible = False
                    TextBoxb.Visible = False
                    TextBoxh.Visible = False
                    TextBoxd1r1.Visible = True
                    TextBoxd2r2.Visible = False
                Case "Vtq标准椭球体积"
                    PictureBox.Image = My.Resources.椭球示意图
                    TextBoxa.Visible = False
                    TextBoxb.Visible = False
                    TextBoxh.Visible = False
                    TextBoxd1r1.Visible = True
                    TextBoxd2r2.Visible = False
                Case "Sj矩形面积"
                    PictureBox.Image = My.Resources.矩形示意图
                    TextBoxa.Visible = True
                    TextBoxb.Visible = True
                    TextBoxh.Visible = False
                    TextBoxd1r1.Visible = False
                    TextBoxd2r2.Visible = False

                Case "Sy圆面积"
                    PictureBox.Image = My.Resources.球体示意图
                    TextBoxa.Visible = False
                    TextBoxb.Visible = False
                    TextBoxh.Visible = False
                    TextBoxd1r1.Visible = True
                    TextBoxd2r2.Visible = False
                Case "Sq球表面积"
                    PictureBox.Image = My.Resources.球体示意图
                    TextBoxa.Visible = False
                    TextBoxb.Visible = False
                    TextBoxh.Visible = False
                    TextBoxd1r1.Visible = True
                    TextBoxd2r2.Visible = False
                Case "Sz圆柱侧面积"
                    PictureBox.Image = My.Resources.空心圆柱示意图
                    TextBoxa.Visible = False
                    TextBoxb.Visible = False
                    TextBoxh.Visible = True
                    TextBoxd1r1.Visible = True
                    TextBoxd2r2.Visible = False
                Case "St圆台侧面积"
                    PictureBox.Image = My.Resources.圆台示意图
                    TextBoxa.Visible = False
                    TextBoxb.Visible = False
                    TextBoxh.Visible = True
                    TextBoxd1r1.Visible = True
                    TextBoxd2r2.Visible = True
                Case "Sg球冠表面积"
                    PictureBox.Image = My.Resources.球冠示意图
                    TextBoxa.Visible = False
                    TextBoxb.Visible = False
                    TextBoxh.Visible = True
                    TextBoxd1r1.Visible = True
                    TextBoxd2r2.Visible = False
                Case "St标准椭球表面积"
                    PictureBox.Image = My.Resources.椭球示意图
                    TextBoxa.Visible = False
                    TextBoxb.Visible = False
                    TextBoxh.Visible = False
                    TextBoxd1r1.Visible = True
                    TextBoxd2r2.Visible = False
                ' Also reached if the selection becomes empty, in which case the results are
                ' blanked but the inputs and diagram stay as they were.
                Case Else
                    MsgBox("错误！")
                    Exit Sub
            End Select
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Clearing one list reruns the total; if the other list is also empty, qiuhejieguo shows its
    ''' message and blanks the total.
    ''' </summary>
    Private Sub Buttonclearzheng_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonclearzheng.Click
        ListBoxzheng.Items.Clear()
        qiuhejieguo()
    End Sub
    Private Sub Buttonclearfu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonclearfu.Click

        ListBoxfu.Items.Clear()
        qiuhejieguo()
    End Sub
    Private Sub TextBoxqiuhe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxqiuhe.Click
        TextBoxqiuhe.SelectAll()
    End Sub
    ''' <summary>
    ''' Enter in the total box appends its text, as typed and without any label, to the single-item
    ''' list, which lets several typed figures be summed there; selecting all lets the next figure
    ''' overwrite the old one.
    ''' </summary>
    Private Sub TextBoxqiuhe_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxqiuhe.KeyPress
        If e.KeyChar = vbCr Then
            ListBoxdanxiangjieguo.Items.Add(TextBoxqiuhe.Text)
            TextBoxqiuhe.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Only the list is emptied; TextBoxdanxiangqiuhe keeps its last sum until Buttondanxiangqiuhe
    ''' is pressed again.
    ''' </summary>
    Private Sub Buttoncleardanxiang_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttoncleardanxiang.Click
        ListBoxdanxiangjieguo.Items.Clear()
    End Sub

    ''' <summary>
    ''' Copies the selected entry's text into TextBoxshowall when the list has entries; the negative
    ''' and single-item lists do the same below.
    ''' </summary>
    Private Sub ListBoxzheng_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxzheng.Click
        If ListBoxzheng.Items.Count > 0 Then

            TextBoxshowall.Text = ListBoxzheng.SelectedItem
        End If
    End Sub

    Private Sub ListBoxfu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxfu.Click
        If ListBoxfu.Items.Count > 0 Then
            TextBoxshowall.Text = ListBoxfu.SelectedItem

        End If
    End Sub

    Private Sub ListBoxdanxiangjieguo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxdanxiangjieguo.Click
        If ListBoxdanxiangjieguo.Items.Count > 0 Then

            TextBoxshowall.Text = ListBoxdanxiangjieguo.SelectedItem
        End If
    End Sub
    ''' <summary>
    ''' Resets the lists, shape inputs and every result box, and puts multiplier 3 back to "1"; the
    ''' other multipliers and the remark keep their values. Each of the five input assignments
    ''' raises TextChanged and so reruns jiehejieguo.
    ''' </summary>
    Private Sub Buttonclear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonclear.Click
        ListBoxdanxiangjieguo.Items.Clear()
        ListBoxfu.Items.Clear()
        ListBoxzheng.Items.Clear()
        TextBoxa.Text = ""
        TextBoxb.Text = ""
        TextBoxd1r1.Text = ""
        TextBoxd2r2.Text = ""
        TextBoxh.Text = ""
        TextBoxjihejieguo.Text = ""
        TextBoxchengzi3.Text = "1"
        TextBoxqiuhe.Text = ""
        TextBoxchengzijieguo.Text = ""
        TextBoxdanxiangqiuhe.Text = ""

    End Sub
    ''' <summary>
    ''' Copies the shape result to the clipboard; Clipboard.SetText throws on an empty string, so
    ''' with a blank box the catch shows the exception instead of the success message. The three
    ''' copy handlers below behave the same for their own boxes.
    ''' </summary>
    Private Sub ButtonjihejieguoClipboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonjihejieguoClipboard.Click
        Try
            My.Computer.Clipboard.SetText(TextBoxjihejieguo.Text)
            MsgBox("成功复制到剪切板上！")
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    Private Sub ButtonchengzijieguoClipboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonchengzijieguoClipboard.Click
        Try
            My.Computer.Clipboard.SetText(TextBoxchengzijieguo.Text)
            MsgBox("成功复制到剪切板上！")
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    Private Sub ButtonqiuheClipboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonqiuheClipboard.Click
        Try
            My.Computer.Clipboard.SetText(TextBoxqiuhe.Text)
            MsgBox("成功复制到剪切板上！")
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    Private Sub ButtondanxiangqiuheClipboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtondanxiangqiuheClipboard.Click
        Try
            My.Computer.Clipboard.SetText(TextBoxdanxiangqiuhe.Text)
            MsgBox("成功复制到剪切板上！")
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    Private Sub TextBoxchengzi4_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TextBoxchengzi4.SelectAll()
    End Sub


    ''' <summary>
    ''' Opens the default instance of 乘子设置. This form reads the presets from data\chengzi only in
    ''' Load, so later changes to that file reach these combos only after this form loads again.
    ''' </summary>
    Private Sub ButtonChangYongXiShuSheZhi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonChangYongXiShuSheZhi.Click
        My.Forms.乘子设置.Show()
    End Sub

    ''' <summary>
    ''' Copies the chosen preset into its multiplier box; the box stays editable, and the
    ''' calculations read the box's text, not the combo.
    ''' </summary>
    Private Sub ComboBoxchengzi1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxchengzi1.SelectedIndexChanged
        TextBoxchengzi1.Text = ComboBoxchengzi1.SelectedItem
    End Sub

    Private Sub ComboBoxchengzi2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxchengzi2.SelectedIndexChanged
        TextBoxchengzi2.Text = ComboBoxchengzi2.SelectedItem
    End Sub

    Private Sub ComboBoxchengzi3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxchengzi3.SelectedIndexChanged
        TextBoxchengzi3.Text = ComboBoxchengzi3.SelectedItem
    End Sub
    Private Sub ComboBoxchengzi4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxchengzi4.SelectedIndexChanged
        TextBoxchengzi4.Text = ComboBoxchengzi4.SelectedItem
    End Sub
    Private Sub ComboBoxchengzi5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxchengzi5.SelectedIndexChanged
        TextBoxchengzi5.Text = ComboBoxchengzi5.SelectedItem

    End Sub

    Private Sub ComboBoxchengzi6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxchengzi6.SelectedIndexChanged
        TextBoxchengzi6.Text = ComboBoxchengzi6.SelectedItem
    End Sub


    ''' <summary>
    ''' Any edit to a shape input recomputes the shape result at once; the product is not updated
    ''' until Buttonchengzijieguo is pressed. The other four input handlers below do the same.
    ''' </summary>
    Private Sub TextBoxa_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxa.TextChanged
        jiehejieguo()
    End Sub

    Private Sub TextBoxb_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxb.TextChanged
        jiehejieguo()
    End Sub

    Private Sub TextBoxd1r1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxd1r1.TextChanged
        jiehejieguo()
    End Sub

    Private Sub TextBoxd2r2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxd2r2.TextChanged
        jiehejieguo()
    End Sub

    Private Sub TextBoxh_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxh.TextChanged
        jiehejieguo()
    End Sub

    ''' <summary>
    ''' An exact "0" result is shown blank; setting Text here raises this handler once more with ""
    ''' and it stops there. Val reads the blank as 0, so the product is unaffected.
    ''' </summary>
    Private Sub TextBoxjihejieguo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxjihejieguo.TextChanged
        If TextBoxjihejieguo.Text = "0" Then
            TextBoxjihejieguo.Text = ""
        End If
    End Sub

    Private Sub ListBoxzheng_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxzheng.SelectedIndexChanged

    End Sub

    Private Sub TextBoxchengzi4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxchengzi4.Click
        TextBoxchengzi4.SelectAll()
    End Sub
End Class
