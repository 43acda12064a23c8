' Sets up a form that works on a record file through a working copy in the temp folder, and offers
' a plate, tube and forging choice plus a material list read from an Access database. On load, the
' form opens the database, copies the template record from the data folder over the temp copy, and
' points RecFilePath at that copy. The toolbar handler below uses RecFilePath to decide whether to
' offer saving the working copy before it resets that copy from the template again.
Imports System.Data.OleDb

Imports System.IO
Partial Public Class 内压筒体壁厚计算
    Inherits System.Windows.Forms.Form

    Friend WithEvents RadioButton33 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton34 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton35 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton36 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton37 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton38 As System.Windows.Forms.RadioButton
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStrip32 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStrip42 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStrip21 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip22 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabControlMain As System.Windows.Forms.TabControl
    Friend WithEvents TabPage10ZhuTiCanShu As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton21DuanJian As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton21GuanCai As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton21BanCai As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBox21CaiLiao As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox21ZhiDingGangBanFuPianCha As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox21HanJieJieTouXiShu As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox21ChangWuQuFu As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox21ChangWuXuYongYingLi As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox21SheJiWenDuXuYongYingLi As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox21TongTiMingYiHouDu As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox21FuShiYuLiang As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox21TongTiChangDu As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox21YeZhuJingYaLi As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton10QiYaShiYan As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10YeYaShiYan As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox10ShiYanYaLi As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox10GongChengZhiJing As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox10SheJiWenDu As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox10SheJiYaLi As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TextBoxJieGuo As System.Windows.Forms.TextBox
    Friend WithEvents ButtonCopyQuality As System.Windows.Forms.Button
    Friend WithEvents ButtonCopyNormalThickness As System.Windows.Forms.Button

    ''' <summary>
    ''' Order matters: accdb must be built before the material query below runs. The temp copy must
    ''' exist before RecFilePath points at it.
    ''' </summary>
    Private Sub 内压筒体壁厚计算_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        accdb = New DB.OptAccess(Application.StartupPath & "\data\db.mdb", "瀱?.樑蒎鱒4貌7讱辁")

        ' Overwrite is True, so a temp copy left from an earlier run is replaced by the template.
        ' If the template file is missing, CopyFile throws and the rest of the load is skipped.
        My.Computer.FileSystem.CopyFile(Application.StartupPath & "\data\lishirongqi.rec", Application.StartupPath & "\temp\lishirongqi.rec", True)
        RecFilePath = Application.StartupPath & "\temp\lishirongqi.rec"
        ' Setting Checked during Load raises the radio button's CheckedChanged event before the
        ' material list is filled.
        RadioButton21BanCai.Checked = True
        Dim datatable As DataTable
        ' LIKE with no wildcard here matches the literal pattern only. The query returns one
        ' column, which the loop below reads by index 0.
        datatable = accdb.GetDataTable("SELECT 钢号 FROM GB150材料表 WHERE 厚度级别 = 1 AND 类型 LIKE 'gb';")
        ComboBox21CaiLiao.Items.Clear()
        ' An empty result leaves the combo box with no items. Each row's value is added as the
        ' object the DataTable holds, not converted to text.
        For i As Integer = 0 To datatable.Rows.Count - 1
            ComboBox21CaiLiao.Items.Add(datatable.Rows(i)(0))
        Next
    End Sub

    ''' <summary>
    ''' Offers to save the working copy when it is the active file, then resets the working copy to
    ''' the template whatever the answer.
    ''' </summary>
    Private Sub ToolStrip11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '打开记录文件
        If RecFilePath = Application.StartupPath & "\temp\lishirongqi.rec" Then
            If MsgBox("是否要存盘？", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Dim savefiledialog1 As New SaveFileDialog
                savefiledialog1.Filter = "立式容器数据文件|*.rec"
                savefiledialog1.Title = "Save a .rec File"
                ' The dialog's result is not checked. A cancelled dialog leaves FileName empty, so
                ' the test below skips the copy.
                savefiledialog1.ShowDialog()
                If savefiledialog1.FileName <> "" Then
                    ' Overwrite is True, so an existing file chosen in the dialog is replaced
                    ' without a further prompt.
                    My.Computer.FileSystem.CopyFile(Application.StartupPath & "\temp\lishirongqi.rec", savefiledialog1.FileName, True)
                End If
            End If
        End If
        ' This runs on every path, including No and a cancelled save, so the temp copy's contents
        ' are lost unless they were copied out above.
        My.Computer.FileSystem.CopyFile(Application.StartupPath & "\data\lishirongqi.rec", Application.StartupPath & "\temp\lishirongqi.rec", True)
        RecFilePath = Application.StartupPath & "\temp\lishirongqi.rec"
    End Sub

End Class
