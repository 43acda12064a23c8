' Handles the vertical-vessel input form: it opens the Access database at load, shows or hides
' groups of tool strip buttons, lists steel grades from GB150材料表, and looks up the chosen grade's
' stresses. Every edited input is written at once into a section of the .rec file named by
' RecFilePath through ModuleIni.Writeini, so that file is the shared state rather than the
' controls. Handlers depend on order: accdb is set only in Load, so the tab and material handlers
' need it to have run. The material lookup reads 设计温度 back from the file, so that value must be
' written before a grade is chosen.
Partial Public Class 立式容器设计
    Inherits System.Windows.Forms.Form

    Friend WithEvents RadioButton38 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton39 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton40 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents TabPage32 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage33 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage34 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage35 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage30 As System.Windows.Forms.TabPage
    Friend WithEvents ToolStrip11 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip14 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip15 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ComboBox21CaiLiao As System.Windows.Forms.ComboBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage21TongTiShuJu As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton21DuanJian As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton21GuanCai As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton21BanCai As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage22WaiYaTongTiSheJiCanShu As System.Windows.Forms.TabPage

    Private Sub 立式容器设计_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' accdb is created only here; the tab click and material selection handlers query through
        ' it. The path is built from the executable's folder, so the data folder must sit beside
        ' the program.
        accdb = New DB.OptAccess(Application.StartupPath & "\data\db.mdb", "<db-password>")


    End Sub

    ''' <summary>
    ''' Collapses or expands the first button group. ToolStrip11 alone decides the direction, so if
    ''' the other four buttons ever differ from it, they are forced to match it. The group has five
    ''' buttons, where the other three groups have six.
    ''' </summary>
    Private Sub ToolStrip10_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStrip10.ButtonClick
        If ToolStrip11.Visible = True Then
            ToolStrip11.Visible = False
            ToolStrip12.Visible = False
            ToolStrip13.Visible = False
            ToolStrip14.Visible = False
            ToolStrip15.Visible = False
        Else
            ToolStrip11.Visible = True
            ToolStrip12.Visible = True
            ToolStrip13.Visible = True
            ToolStrip14.Visible = True
            ToolStrip15.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for the second group; ToolStrip21 decides whether all six buttons are hidden or
    ''' shown.
    ''' </summary>
    Private Sub ToolStrip20_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStrip20.ButtonClick
        If ToolStrip21.Visible = True Then
            ToolStrip21.Visible = False
            ToolStrip22.Visible = False
            ToolStrip23.Visible = False
            ToolStrip24.Visible = False
            ToolStrip25.Visible = False
            ToolStrip26.Visible = False
        Else
            ToolStrip21.Visible = True
            ToolStrip22.Visible = True
            ToolStrip23.Visible = True
            ToolStrip24.Visible = True
            ToolStrip25.Visible = True
            ToolStrip26.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for the third group, keyed on ToolStrip31.
    ''' </summary>
    Private Sub ToolStrip30_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStrip30.ButtonClick
        If ToolStrip31.Visible = True Then
            ToolStrip31.Visible = False
            ToolStrip32.Visible = False
            ToolStrip33.Visible = False
            ToolStrip34.Visible = False
            ToolStrip35.Visible = False
            ToolStrip36.Visible = False
        Else
            ToolStrip31.Visible = True
            ToolStrip32.Visible = True
            ToolStrip33.Visible = True
            ToolStrip34.Visible = True
            ToolStrip35.Visible = True
            ToolStrip36.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for the fourth group, keyed on ToolStrip41.
    ''' </summary>
    Private Sub ToolStrip40_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStrip40.ButtonClick
        If ToolStrip41.Visible = True Then
            ToolStrip41.Visible = False
            ToolStrip42.Visible = False
            ToolStrip43.Visible = False
            ToolStrip44.Visible = False
            ToolStrip45.Visible = False
            ToolStrip46.Visible = False
        Else
            ToolStrip41.Visible = True
            ToolStrip42.Visible = True
            ToolStrip43.Visible = True
            ToolStrip44.Visible = True
            ToolStrip45.Visible = True
            ToolStrip46.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Hides every button in all four groups. Because each toggle checks the first button's
    ''' visibility, the next click on any group header will show that group.
    ''' </summary>
    Public Sub HideAllToolStrip()

        ToolStrip11.Visible = False
        ToolStrip12.Visible = False
        ToolStrip13.Visible = False
        ToolStrip14.Visible = False
        ToolStrip15.Visible = False

        ToolStrip21.Visible = False
        ToolStrip22.Visible = False
        ToolStrip23.Visible = False
        ToolStrip24.Visible = False
        ToolStrip25.Visible = False
        ToolStrip26.Visible = False

        ToolStrip31.Visible = False
        ToolStrip32.Visible = False
        ToolStrip33.Visible = False
        ToolStrip34.Visible = False
        ToolStrip35.Visible = False
        ToolStrip36.Visible = False

        ToolStrip41.Visible = False
        ToolStrip42.Visible = False
        ToolStrip43.Visible = False
        ToolStrip44.Visible = False
        ToolStrip45.Visible = False
        ToolStrip46.Visible = False


    End Sub

    ''' <summary>
    ''' Runs on a click of the tab strip, not on SelectedIndexChanged, so a change of SelectedIndex
    ''' made in code does not reload the list. Every click while tab 1 is selected resets the form
    ''' to plate and rebuilds the list.
    ''' </summary>
    Private Sub TabControlMain_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControlMain.Click
        If TabControlMain.SelectedIndex = 1 Then
            ' Plate matches the 'gb' type used by the query below and by the default query in the
            ' material handler.
            RadioButton21BanCai.Checked = True

            Dim dt As DataTable = accdb.GetDataTable("SELECT 钢号 FROM GB150材料表 WHERE 厚度级别 = 1 AND 类型 LIKE 'gb';")
            ' Clearing first stops repeated clicks from adding the same grades again. Only rows
            ' with 厚度级别 = 1 are listed.
            ComboBox21CaiLiao.Items.Clear()
            For i As Integer = 0 To dt.Rows.Count - 1
                ComboBox21CaiLiao.Items.Add(dt.Rows(i).Item(0))

            Next

        End If

    End Sub

    ''' <summary>
    ''' Looks up the selected grade and fills the three stress boxes. It takes the design
    ''' temperature from the .rec file, builds a column pair around it, and passes both column
    ''' values to ChaZhi. The first row's results are then written back into the 筒体数据 section.
    ''' </summary>
    Private Sub ComboBox21CaiLiao_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox21CaiLiao.SelectedIndexChanged
        Dim dSheJiWenDu As Double
        ' Read from the file, not from TextBox10SheJiWenDu, so the value counts only after that
        ' box has lost focus. An empty or non-numeric entry gives 0 through Val.
        dSheJiWenDu = Val(ModuleIni.Getini("主体设计参数", "设计温度", "", RecFilePath))

        ' Both helpers must return real column names of GB150材料表, because they are put into the
        ' SELECT and used to index each row.
        Dim WenDuXiaXian As String = GetDownTemperatureBound(dSheJiWenDu)
        Dim WenDuShangXian As String = GetUpTemperatureBound(dSheJiWenDu)

        ' Single quotes in the grade are doubled so they cannot end the SQL literal. The default
        ' type is 'gb'; the next two lines replace the whole query with 'gg' for the pipe option
        ' or 'dj' for the forging option.
        Dim sSql As String = "SELECT 屈服强度,T20,厚度下限,厚度上限," & WenDuXiaXian & "," & WenDuShangXian & " FROM GB150材料表 WHERE 钢号 LIKE '" & Replace(CStr(ComboBox21CaiLiao.SelectedItem), "'", "''") & "'  AND 类型 LIKE 'gb';"
        If RadioButton21GuanCai.Checked Then sSql = "SELECT 屈服强度,T20,厚度下限,厚度上限," & WenDuXiaXian & "," & WenDuShangXian & " FROM GB150材料表 WHERE 钢号 LIKE '" & Replace(CStr(ComboBox21CaiLiao.SelectedItem), "'", "''") & "'  AND 类型 LIKE 'gg';"
        If RadioButton21DuanJian.Checked Then sSql = "SELECT 屈服强度,T20,厚度下限,厚度上限," & WenDuXiaXian & "," & WenDuShangXian & " FROM GB150材料表 WHERE 钢号 LIKE '" & Replace(CStr(ComboBox21CaiLiao.SelectedItem), "'", "''") & "'  AND 类型 LIKE 'dj';"

        Dim dtable As DataTable = accdb.GetDataTable(sSql)
        ' Adds an extra column to the returned table to hold each row's ChaZhi result.
        dtable.Columns.Add("设计温度许用应力")
        ' Takes everything after the first character of the column name as a number. If a helper
        ' returned "T150", Mid gives "150" and Val gives 150. Names are expected to start with one
        ' letter.
        Dim d下线 As Double = Val(Mid(WenDuXiaXian, 2, Len(WenDuXiaXian)))
        Dim d上线 As Double = Val(Mid(WenDuShangXian, 2, Len(WenDuShangXian)))
        ' Each returned row is computed, but only row 0 reaches the text boxes. With no matching
        ' row, Rows(0) throws, and that line is outside the Try block.
        For i As Integer = 0 To dtable.Rows.Count - 1
            dtable.Rows(i).Item("设计温度许用应力") = ChaZhi(d下线, d上线, dtable.Rows(i).Item(WenDuXiaXian), dtable.Rows(i).Item(WenDuShangXian), dSheJiWenDu)
        Next
        TextBox21SheJiWenDuXuYongYingLi.Text = dtable.Rows(0).Item("设计温度许用应力")
        TextBox21ChangWuXuYongYingLi.Text = dtable.Rows(0).Item("T20")
        TextBox21ChangWuQuFu.Text = dtable.Rows(0).Item("屈服强度")

        Try
            ' Saves the grade and the three values shown in the boxes just filled, so the file
            ' matches what is displayed.
            ModuleIni.Writeini("筒体数据", "材料", ComboBox21CaiLiao.SelectedItem, RecFilePath)
            ModuleIni.Writeini("筒体数据", "设计温度许用应力", CheckDataInTextBox(TextBox21SheJiWenDuXuYongYingLi), RecFilePath)
            ModuleIni.Writeini("筒体数据", "试验温度许用应力", CheckDataInTextBox(TextBox21ChangWuXuYongYingLi), RecFilePath)
            ModuleIni.Writeini("筒体数据", "试验温度下屈服点", CheckDataInTextBox(TextBox21ChangWuQuFu), RecFilePath)


        Catch ex As Exception
            MsgBox(ex.ToString)

        End Try


    End Sub

    ''' <summary>
    ''' Starts a new record. If the scratch file in temp is in use, the user may first copy it to a
    ''' chosen path, overwriting that file. Cancelling leaves FileName empty, so nothing is copied.
    ''' A record that is already a user file gets no prompt, because every edit was written straight
    ''' into it.
    ''' </summary>
    Private Sub ToolStrip11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStrip11.Click

        If RecFilePath = Application.StartupPath & "\temp\lishirongqi.rec" Then
            If MsgBox("是否要存盘？", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Dim myFileDialog As New SaveFileDialog   ' 保存文件对话框 

                myFileDialog.Filter = "立式容器数据文件|*.rec"

                myFileDialog.Title = "Save a .rec File"

                myFileDialog.ShowDialog()


                If myFileDialog.FileName <> "" Then My.Computer.FileSystem.CopyFile(Application.StartupPath & "\temp\lishirongqi.rec", myFileDialog.FileName, True)

            End If
        End If
        ' Must come after the save copy: it overwrites the scratch file with the template from the
        ' data folder, which discards the previous contents.
        My.Computer.FileSystem.CopyFile(Application.StartupPath & "\data\lishirongqi.rec", Application.StartupPath & "\temp\lishirongqi.rec", True)
        ' Points all later writes back at the fresh scratch copy.
        RecFilePath = Application.StartupPath & "\temp\lishirongqi.rec"

    End Sub


    ''' <summary>
    ''' Each input writes its own key when it loses focus, so there is no separate save step for the
    ''' form.
    ''' </summary>
    Private Sub TextBox10SheJiYaLi_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox10SheJiYaLi.LostFocus
        Try
            ModuleIni.Writeini("主体设计参数", "设计压力", CheckDataInTextBox(TextBox10SheJiYaLi), RecFilePath)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub TextBox10SheJiWenDu_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox10SheJiWenDu.LostFocus
        Try
            ModuleIni.Writeini("主体设计参数", "设计温度", CheckDataInTextBox(TextBox10SheJiWenDu), RecFilePath)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub TextBox10GongChengZhiJing_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox10GongChengZhiJing.LostFocus
        Try
            ModuleIni.Writeini("主体设计参数", "公称直径", CheckDataInTextBox(TextBox10GongChengZhiJing), RecFilePath)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub TextBox10ShiYanYaLi_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox10ShiYanYaLi.LostFocus

        ' An empty box or a plain "0" is not written, which leaves any earlier test pressure in
        ' the file unchanged.
        If TextBox10ShiYanYaLi.Text <> "" And Trim(TextBox10ShiYanYaLi.Text) <> "0" Then
            Try
                ModuleIni.Writeini("主体设计参数", "试验压力", CheckDataInTextBox(TextBox10ShiYanYaLi), RecFilePath)

            Catch ex As Exception
                MsgBox(ex.ToString)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' CheckedChanged fires for both the button being cleared and the one being set. Writing only
    ''' when Checked is True records the new choice once. The stored text keeps its trailing space.
    ''' </summary>
    Private Sub RadioButton10YeYaShiYan_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton10YeYaShiYan.CheckedChanged
        Try
            If RadioButton10YeYaShiYan.Checked = True Then ModuleIni.Writeini("主体设计参数", "压力试验类型", "液压试验 ", RecFilePath)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the pneumatic option to the same key, 压力试验类型, and so replaces the hydraulic value.
    ''' </summary>
    Private Sub RadioButton10QiYaShiYan_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton10QiYaShiYan.CheckedChanged

        Try
            If RadioButton10QiYaShiYan.Checked = True Then ModuleIni.Writeini("主体设计参数", "压力试验类型", "气压试验 ", RecFilePath)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub TextBox21YeZhuJingYaLi_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox21YeZhuJingYaLi.LostFocus

        Try
            ModuleIni.Writeini("筒体数据", "液柱静压力", CheckDataInTextBox(TextBox21YeZhuJingYaLi), RecFilePath)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try


    End Sub

    Private Sub TextBox21TongTiChangDu_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox21TongTiChangDu.LostFocus
        Try
            ModuleIni.Writeini("筒体数据", "筒体长度", CheckDataInTextBox(TextBox21TongTiChangDu), RecFilePath)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub TextBox21FuShiYuLiang_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox21FuShiYuLiang.LostFocus

        Try
            ModuleIni.Writeini("筒体数据", "腐蚀裕量", CheckDataInTextBox(TextBox21FuShiYuLiang), RecFilePath)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Unlike the other boxes, this one writes on every TextChanged event, so each keystroke
    ''' rewrites 名义厚度 in the file.
    ''' </summary>
    Private Sub TextBox21TongTiMingYiHouDu_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox21TongTiMingYiHouDu.TextChanged
        Try
            ModuleIni.Writeini("筒体数据", "名义厚度", CheckDataInTextBox(TextBox21TongTiMingYiHouDu), RecFilePath)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
End Class
