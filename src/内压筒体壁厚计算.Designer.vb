Partial Class 内压筒体壁厚计算
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(内压筒体壁厚计算))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStrip21 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStrip22 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStrip32 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStrip42 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.TabControlMain = New System.Windows.Forms.TabControl()
        Me.TabPage10ZhuTiCanShu = New System.Windows.Forms.TabPage()
        Me.ButtonCopyQuality = New System.Windows.Forms.Button()
        Me.ButtonCopyNormalThickness = New System.Windows.Forms.Button()
        Me.TextBoxJieGuo = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.RadioButton21DuanJian = New System.Windows.Forms.RadioButton()
        Me.RadioButton21GuanCai = New System.Windows.Forms.RadioButton()
        Me.RadioButton21BanCai = New System.Windows.Forms.RadioButton()
        Me.ComboBox21CaiLiao = New System.Windows.Forms.ComboBox()
        Me.CheckBox21ZhiDingGangBanFuPianCha = New System.Windows.Forms.CheckBox()
        Me.TextBox21HanJieJieTouXiShu = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox21ChangWuQuFu = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox21ChangWuXuYongYingLi = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox21SheJiWenDuXuYongYingLi = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox21TongTiMingYiHouDu = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox21FuShiYuLiang = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox21TongTiChangDu = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox21YeZhuJingYaLi = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButton10QiYaShiYan = New System.Windows.Forms.RadioButton()
        Me.RadioButton10YeYaShiYan = New System.Windows.Forms.RadioButton()
        Me.TextBox10ShiYanYaLi = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox10GongChengZhiJing = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox10SheJiWenDu = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox10SheJiYaLi = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.RadioButton15 = New System.Windows.Forms.RadioButton()
        Me.RadioButton16 = New System.Windows.Forms.RadioButton()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.TabControl4 = New System.Windows.Forms.TabControl()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.RadioButton17 = New System.Windows.Forms.RadioButton()
        Me.RadioButton18 = New System.Windows.Forms.RadioButton()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.RadioButton19 = New System.Windows.Forms.RadioButton()
        Me.RadioButton20 = New System.Windows.Forms.RadioButton()
        Me.RadioButton21 = New System.Windows.Forms.RadioButton()
        Me.RadioButton22 = New System.Windows.Forms.RadioButton()
        Me.RadioButton23 = New System.Windows.Forms.RadioButton()
        Me.RadioButton24 = New System.Windows.Forms.RadioButton()
        Me.RadioButton25 = New System.Windows.Forms.RadioButton()
        Me.RadioButton26 = New System.Windows.Forms.RadioButton()
        Me.RadioButton27 = New System.Windows.Forms.RadioButton()
        Me.RadioButton28 = New System.Windows.Forms.RadioButton()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.TabPage15 = New System.Windows.Forms.TabPage()
        Me.TabPage16 = New System.Windows.Forms.TabPage()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton29 = New System.Windows.Forms.RadioButton()
        Me.RadioButton30 = New System.Windows.Forms.RadioButton()
        Me.RadioButton31 = New System.Windows.Forms.RadioButton()
        Me.RadioButton32 = New System.Windows.Forms.RadioButton()
        Me.RadioButton33 = New System.Windows.Forms.RadioButton()
        Me.RadioButton34 = New System.Windows.Forms.RadioButton()
        Me.RadioButton35 = New System.Windows.Forms.RadioButton()
        Me.RadioButton36 = New System.Windows.Forms.RadioButton()
        Me.RadioButton37 = New System.Windows.Forms.RadioButton()
        Me.RadioButton38 = New System.Windows.Forms.RadioButton()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.TabControlMain.SuspendLayout()
        Me.TabPage10ZhuTiCanShu.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.TabControl4.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.ToolStrip1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TabControlMain)
        Me.SplitContainer1.Size = New System.Drawing.Size(907, 613)
        Me.SplitContainer1.SplitterDistance = 100
        Me.SplitContainer1.SplitterWidth = 5
        Me.SplitContainer1.TabIndex = 0
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStrip21, Me.ToolStripSeparator1, Me.ToolStrip22, Me.ToolStripSeparator2, Me.ToolStrip32, Me.ToolStripSeparator3, Me.ToolStrip42, Me.ToolStripSeparator4})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStrip1.Size = New System.Drawing.Size(100, 613)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStrip21
        '
        Me.ToolStrip21.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStrip21.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ToolStrip21.ForeColor = System.Drawing.Color.Blue
        Me.ToolStrip21.Image = CType(resources.GetObject("ToolStrip21.Image"), System.Drawing.Image)
        Me.ToolStrip21.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStrip21.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStrip21.Name = "ToolStrip21"
        Me.ToolStrip21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStrip21.Size = New System.Drawing.Size(98, 18)
        Me.ToolStrip21.Text = "打开"
        Me.ToolStrip21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(98, 6)
        '
        'ToolStrip22
        '
        Me.ToolStrip22.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStrip22.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ToolStrip22.ForeColor = System.Drawing.Color.Blue
        Me.ToolStrip22.Image = CType(resources.GetObject("ToolStrip22.Image"), System.Drawing.Image)
        Me.ToolStrip22.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStrip22.Name = "ToolStrip22"
        Me.ToolStrip22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStrip22.Size = New System.Drawing.Size(98, 18)
        Me.ToolStrip22.Text = "保存"
        Me.ToolStrip22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(98, 6)
        '
        'ToolStrip32
        '
        Me.ToolStrip32.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStrip32.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ToolStrip32.ForeColor = System.Drawing.Color.Blue
        Me.ToolStrip32.Image = CType(resources.GetObject("ToolStrip32.Image"), System.Drawing.Image)
        Me.ToolStrip32.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStrip32.Name = "ToolStrip32"
        Me.ToolStrip32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStrip32.Size = New System.Drawing.Size(98, 18)
        Me.ToolStrip32.Text = "计算"
        Me.ToolStrip32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(98, 6)
        '
        'ToolStrip42
        '
        Me.ToolStrip42.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStrip42.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ToolStrip42.ForeColor = System.Drawing.Color.Blue
        Me.ToolStrip42.Image = CType(resources.GetObject("ToolStrip42.Image"), System.Drawing.Image)
        Me.ToolStrip42.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStrip42.Name = "ToolStrip42"
        Me.ToolStrip42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStrip42.Size = New System.Drawing.Size(98, 18)
        Me.ToolStrip42.Text = "生成计算书"
        Me.ToolStrip42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(98, 6)
        '
        'TabControlMain
        '
        Me.TabControlMain.Controls.Add(Me.TabPage10ZhuTiCanShu)
        Me.TabControlMain.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TabControlMain.Location = New System.Drawing.Point(0, 0)
        Me.TabControlMain.Name = "TabControlMain"
        Me.TabControlMain.SelectedIndex = 0
        Me.TabControlMain.Size = New System.Drawing.Size(825, 650)
        Me.TabControlMain.TabIndex = 0
        '
        'TabPage10ZhuTiCanShu
        '
        Me.TabPage10ZhuTiCanShu.BackColor = System.Drawing.Color.White
        Me.TabPage10ZhuTiCanShu.Controls.Add(Me.ButtonCopyQuality)
        Me.TabPage10ZhuTiCanShu.Controls.Add(Me.ButtonCopyNormalThickness)
        Me.TabPage10ZhuTiCanShu.Controls.Add(Me.TextBoxJieGuo)
        Me.TabPage10ZhuTiCanShu.Controls.Add(Me.GroupBox3)
        Me.TabPage10ZhuTiCanShu.Controls.Add(Me.GroupBox1)
        Me.TabPage10ZhuTiCanShu.ForeColor = System.Drawing.Color.Blue
        Me.TabPage10ZhuTiCanShu.Location = New System.Drawing.Point(4, 23)
        Me.TabPage10ZhuTiCanShu.Name = "TabPage10ZhuTiCanShu"
        Me.TabPage10ZhuTiCanShu.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10ZhuTiCanShu.Size = New System.Drawing.Size(817, 623)
        Me.TabPage10ZhuTiCanShu.TabIndex = 0
        Me.TabPage10ZhuTiCanShu.Text = "主体参数输入"
        '
        'ButtonCopyQuality
        '
        Me.ButtonCopyQuality.Location = New System.Drawing.Point(222, 545)
        Me.ButtonCopyQuality.Name = "ButtonCopyQuality"
        Me.ButtonCopyQuality.Size = New System.Drawing.Size(134, 26)
        Me.ButtonCopyQuality.TabIndex = 4
        Me.ButtonCopyQuality.Text = "复制质量到剪切板"
        Me.ButtonCopyQuality.UseVisualStyleBackColor = True
        '
        'ButtonCopyNormalThickness
        '
        Me.ButtonCopyNormalThickness.Location = New System.Drawing.Point(13, 545)
        Me.ButtonCopyNormalThickness.Name = "ButtonCopyNormalThickness"
        Me.ButtonCopyNormalThickness.Size = New System.Drawing.Size(159, 26)
        Me.ButtonCopyNormalThickness.TabIndex = 3
        Me.ButtonCopyNormalThickness.Text = "复制名义厚度到剪切板"
        Me.ButtonCopyNormalThickness.UseVisualStyleBackColor = True
        '
        'TextBoxJieGuo
        '
        Me.TextBoxJieGuo.BackColor = System.Drawing.Color.White
        Me.TextBoxJieGuo.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxJieGuo.ForeColor = System.Drawing.Color.Blue
        Me.TextBoxJieGuo.Location = New System.Drawing.Point(9, 278)
        Me.TextBoxJieGuo.Multiline = True
        Me.TextBoxJieGuo.Name = "TextBoxJieGuo"
        Me.TextBoxJieGuo.ReadOnly = True
        Me.TextBoxJieGuo.Size = New System.Drawing.Size(347, 248)
        Me.TextBoxJieGuo.TabIndex = 2
        Me.TextBoxJieGuo.Text = "计算结果预览"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.GroupBox15)
        Me.GroupBox3.Controls.Add(Me.ComboBox21CaiLiao)
        Me.GroupBox3.Controls.Add(Me.CheckBox21ZhiDingGangBanFuPianCha)
        Me.GroupBox3.Controls.Add(Me.TextBox21HanJieJieTouXiShu)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.TextBox21ChangWuQuFu)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.TextBox21ChangWuXuYongYingLi)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.TextBox21SheJiWenDuXuYongYingLi)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.TextBox21TongTiMingYiHouDu)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.TextBox21FuShiYuLiang)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.TextBox21TongTiChangDu)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.TextBox21YeZhuJingYaLi)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(374, 9)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(400, 553)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "筒体数据"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.RadioButton21DuanJian)
        Me.GroupBox15.Controls.Add(Me.RadioButton21GuanCai)
        Me.GroupBox15.Controls.Add(Me.RadioButton21BanCai)
        Me.GroupBox15.Location = New System.Drawing.Point(94, 209)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(275, 86)
        Me.GroupBox15.TabIndex = 28
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "材料类型"
        '
        'RadioButton21DuanJian
        '
        Me.RadioButton21DuanJian.AutoSize = True
        Me.RadioButton21DuanJian.Location = New System.Drawing.Point(174, 38)
        Me.RadioButton21DuanJian.Name = "RadioButton21DuanJian"
        Me.RadioButton21DuanJian.Size = New System.Drawing.Size(53, 18)
        Me.RadioButton21DuanJian.TabIndex = 2
        Me.RadioButton21DuanJian.Text = "锻件"
        Me.RadioButton21DuanJian.UseVisualStyleBackColor = True
        '
        'RadioButton21GuanCai
        '
        Me.RadioButton21GuanCai.AutoSize = True
        Me.RadioButton21GuanCai.Location = New System.Drawing.Point(99, 38)
        Me.RadioButton21GuanCai.Name = "RadioButton21GuanCai"
        Me.RadioButton21GuanCai.Size = New System.Drawing.Size(53, 18)
        Me.RadioButton21GuanCai.TabIndex = 1
        Me.RadioButton21GuanCai.Text = "管材"
        Me.RadioButton21GuanCai.UseVisualStyleBackColor = True
        '
        'RadioButton21BanCai
        '
        Me.RadioButton21BanCai.AutoSize = True
        Me.RadioButton21BanCai.Location = New System.Drawing.Point(30, 38)
        Me.RadioButton21BanCai.Name = "RadioButton21BanCai"
        Me.RadioButton21BanCai.Size = New System.Drawing.Size(53, 18)
        Me.RadioButton21BanCai.TabIndex = 0
        Me.RadioButton21BanCai.Text = "板材"
        Me.RadioButton21BanCai.UseVisualStyleBackColor = True
        '
        'ComboBox21CaiLiao
        '
        Me.ComboBox21CaiLiao.ForeColor = System.Drawing.Color.Blue
        Me.ComboBox21CaiLiao.FormattingEnabled = True
        Me.ComboBox21CaiLiao.Location = New System.Drawing.Point(141, 316)
        Me.ComboBox21CaiLiao.Name = "ComboBox21CaiLiao"
        Me.ComboBox21CaiLiao.Size = New System.Drawing.Size(230, 22)
        Me.ComboBox21CaiLiao.TabIndex = 27
        Me.ComboBox21CaiLiao.Text = "选择材料"
        '
        'CheckBox21ZhiDingGangBanFuPianCha
        '
        Me.CheckBox21ZhiDingGangBanFuPianCha.AutoSize = True
        Me.CheckBox21ZhiDingGangBanFuPianCha.Location = New System.Drawing.Point(64, 519)
        Me.CheckBox21ZhiDingGangBanFuPianCha.Name = "CheckBox21ZhiDingGangBanFuPianCha"
        Me.CheckBox21ZhiDingGangBanFuPianCha.Size = New System.Drawing.Size(152, 18)
        Me.CheckBox21ZhiDingGangBanFuPianCha.TabIndex = 26
        Me.CheckBox21ZhiDingGangBanFuPianCha.Text = "指定钢板负偏差为零"
        Me.CheckBox21ZhiDingGangBanFuPianCha.UseVisualStyleBackColor = True
        '
        'TextBox21HanJieJieTouXiShu
        '
        Me.TextBox21HanJieJieTouXiShu.Location = New System.Drawing.Point(229, 170)
        Me.TextBox21HanJieJieTouXiShu.Name = "TextBox21HanJieJieTouXiShu"
        Me.TextBox21HanJieJieTouXiShu.Size = New System.Drawing.Size(140, 23)
        Me.TextBox21HanJieJieTouXiShu.TabIndex = 25
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(99, 175)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(133, 14)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "纵向焊接接头系数："
        '
        'TextBox21ChangWuQuFu
        '
        Me.TextBox21ChangWuQuFu.Location = New System.Drawing.Point(227, 463)
        Me.TextBox21ChangWuQuFu.Name = "TextBox21ChangWuQuFu"
        Me.TextBox21ChangWuQuFu.Size = New System.Drawing.Size(143, 23)
        Me.TextBox21ChangWuQuFu.TabIndex = 23
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(77, 470)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(154, 14)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "常温下屈服点（MPa）："
        '
        'TextBox21ChangWuXuYongYingLi
        '
        Me.TextBox21ChangWuXuYongYingLi.Location = New System.Drawing.Point(228, 409)
        Me.TextBox21ChangWuXuYongYingLi.Name = "TextBox21ChangWuXuYongYingLi"
        Me.TextBox21ChangWuXuYongYingLi.Size = New System.Drawing.Size(143, 23)
        Me.TextBox21ChangWuXuYongYingLi.TabIndex = 21
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(61, 417)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(168, 14)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "常温下许用应力（MPa）："
        '
        'TextBox21SheJiWenDuXuYongYingLi
        '
        Me.TextBox21SheJiWenDuXuYongYingLi.Location = New System.Drawing.Point(228, 361)
        Me.TextBox21SheJiWenDuXuYongYingLi.Name = "TextBox21SheJiWenDuXuYongYingLi"
        Me.TextBox21SheJiWenDuXuYongYingLi.Size = New System.Drawing.Size(143, 23)
        Me.TextBox21SheJiWenDuXuYongYingLi.TabIndex = 19
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 370)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(210, 14)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "设计温度下的许用应力（MPa）："
        '
        'TextBox21TongTiMingYiHouDu
        '
        Me.TextBox21TongTiMingYiHouDu.Location = New System.Drawing.Point(229, 131)
        Me.TextBox21TongTiMingYiHouDu.Name = "TextBox21TongTiMingYiHouDu"
        Me.TextBox21TongTiMingYiHouDu.Size = New System.Drawing.Size(140, 23)
        Me.TextBox21TongTiMingYiHouDu.TabIndex = 15
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(83, 136)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(147, 14)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "筒体名义厚度（mm）："
        '
        'TextBox21FuShiYuLiang
        '
        Me.TextBox21FuShiYuLiang.Location = New System.Drawing.Point(227, 95)
        Me.TextBox21FuShiYuLiang.Name = "TextBox21FuShiYuLiang"
        Me.TextBox21FuShiYuLiang.Size = New System.Drawing.Size(140, 23)
        Me.TextBox21FuShiYuLiang.TabIndex = 13
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(113, 98)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(119, 14)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "腐蚀裕量（mm）："
        '
        'TextBox21TongTiChangDu
        '
        Me.TextBox21TongTiChangDu.Location = New System.Drawing.Point(229, 58)
        Me.TextBox21TongTiChangDu.Name = "TextBox21TongTiChangDu"
        Me.TextBox21TongTiChangDu.Size = New System.Drawing.Size(140, 23)
        Me.TextBox21TongTiChangDu.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(115, 64)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(119, 14)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "筒体长度（mm）："
        '
        'TextBox21YeZhuJingYaLi
        '
        Me.TextBox21YeZhuJingYaLi.Location = New System.Drawing.Point(229, 24)
        Me.TextBox21YeZhuJingYaLi.Name = "TextBox21YeZhuJingYaLi"
        Me.TextBox21YeZhuJingYaLi.Size = New System.Drawing.Size(140, 23)
        Me.TextBox21YeZhuJingYaLi.TabIndex = 9
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(91, 28)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(140, 14)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "液柱静压力（MPa）："
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.TextBox10ShiYanYaLi)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.TextBox10GongChengZhiJing)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TextBox10SheJiWenDu)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TextBox10SheJiYaLi)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(6, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(350, 251)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "内筒主体设计参数"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButton10QiYaShiYan)
        Me.GroupBox2.Controls.Add(Me.RadioButton10YeYaShiYan)
        Me.GroupBox2.Location = New System.Drawing.Point(43, 163)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(281, 68)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "压力试验类型"
        '
        'RadioButton10QiYaShiYan
        '
        Me.RadioButton10QiYaShiYan.AutoSize = True
        Me.RadioButton10QiYaShiYan.Location = New System.Drawing.Point(156, 34)
        Me.RadioButton10QiYaShiYan.Name = "RadioButton10QiYaShiYan"
        Me.RadioButton10QiYaShiYan.Size = New System.Drawing.Size(81, 18)
        Me.RadioButton10QiYaShiYan.TabIndex = 1
        Me.RadioButton10QiYaShiYan.Text = "气压试验"
        Me.RadioButton10QiYaShiYan.UseVisualStyleBackColor = True
        '
        'RadioButton10YeYaShiYan
        '
        Me.RadioButton10YeYaShiYan.AutoSize = True
        Me.RadioButton10YeYaShiYan.Checked = True
        Me.RadioButton10YeYaShiYan.Location = New System.Drawing.Point(32, 34)
        Me.RadioButton10YeYaShiYan.Name = "RadioButton10YeYaShiYan"
        Me.RadioButton10YeYaShiYan.Size = New System.Drawing.Size(81, 18)
        Me.RadioButton10YeYaShiYan.TabIndex = 0
        Me.RadioButton10YeYaShiYan.TabStop = True
        Me.RadioButton10YeYaShiYan.Text = "液压试验"
        Me.RadioButton10YeYaShiYan.UseVisualStyleBackColor = True
        '
        'TextBox10ShiYanYaLi
        '
        Me.TextBox10ShiYanYaLi.Location = New System.Drawing.Point(195, 125)
        Me.TextBox10ShiYanYaLi.Name = "TextBox10ShiYanYaLi"
        Me.TextBox10ShiYanYaLi.Size = New System.Drawing.Size(140, 23)
        Me.TextBox10ShiYanYaLi.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(41, 132)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(126, 14)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "试验压力（MPa）："
        '
        'TextBox10GongChengZhiJing
        '
        Me.TextBox10GongChengZhiJing.Location = New System.Drawing.Point(195, 91)
        Me.TextBox10GongChengZhiJing.Name = "TextBox10GongChengZhiJing"
        Me.TextBox10GongChengZhiJing.Size = New System.Drawing.Size(140, 23)
        Me.TextBox10GongChengZhiJing.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 98)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(161, 14)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "设备公称直径（ｍｍ）："
        '
        'TextBox10SheJiWenDu
        '
        Me.TextBox10SheJiWenDu.Location = New System.Drawing.Point(196, 57)
        Me.TextBox10SheJiWenDu.Name = "TextBox10SheJiWenDu"
        Me.TextBox10SheJiWenDu.Size = New System.Drawing.Size(140, 23)
        Me.TextBox10SheJiWenDu.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(48, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(119, 14)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "设计温度（℃）："
        '
        'TextBox10SheJiYaLi
        '
        Me.TextBox10SheJiYaLi.Location = New System.Drawing.Point(196, 23)
        Me.TextBox10SheJiYaLi.Name = "TextBox10SheJiYaLi"
        Me.TextBox10SheJiYaLi.Size = New System.Drawing.Size(140, 23)
        Me.TextBox10SheJiYaLi.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(40, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(126, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "设计压力（MPa）："
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.GroupBox7)
        Me.TabPage9.Location = New System.Drawing.Point(4, 21)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(655, 541)
        Me.TabPage9.TabIndex = 0
        Me.TabPage9.Text = "主体参数输入"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.GroupBox8)
        Me.GroupBox7.Controls.Add(Me.TextBox23)
        Me.GroupBox7.Controls.Add(Me.Label23)
        Me.GroupBox7.Controls.Add(Me.TextBox24)
        Me.GroupBox7.Controls.Add(Me.Label24)
        Me.GroupBox7.Controls.Add(Me.TextBox25)
        Me.GroupBox7.Controls.Add(Me.Label25)
        Me.GroupBox7.Controls.Add(Me.TextBox26)
        Me.GroupBox7.Controls.Add(Me.Label26)
        Me.GroupBox7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(283, 295)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "内筒主体设计参数"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.RadioButton15)
        Me.GroupBox8.Controls.Add(Me.RadioButton16)
        Me.GroupBox8.Location = New System.Drawing.Point(21, 197)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(241, 72)
        Me.GroupBox8.TabIndex = 8
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "压力试验类型"
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Location = New System.Drawing.Point(132, 34)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(81, 18)
        Me.RadioButton15.TabIndex = 1
        Me.RadioButton15.TabStop = True
        Me.RadioButton15.Text = "气压试验"
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.Location = New System.Drawing.Point(26, 34)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(81, 18)
        Me.RadioButton16.TabIndex = 0
        Me.RadioButton16.TabStop = True
        Me.RadioButton16.Text = "液压试验"
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(142, 151)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(121, 23)
        Me.TextBox23.TabIndex = 7
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(19, 159)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(126, 14)
        Me.Label23.TabIndex = 6
        Me.Label23.Text = "设计压力（MPa）："
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(142, 106)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(121, 23)
        Me.TextBox24.TabIndex = 5
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(19, 114)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(126, 14)
        Me.Label24.TabIndex = 4
        Me.Label24.Text = "设计压力（MPa）："
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(142, 65)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(121, 23)
        Me.TextBox25.TabIndex = 3
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(19, 73)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(126, 14)
        Me.Label25.TabIndex = 2
        Me.Label25.Text = "设计压力（MPa）："
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(142, 22)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(121, 23)
        Me.TextBox26.TabIndex = 1
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(19, 30)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(126, 14)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "设计压力（MPa）："
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.GroupBox9)
        Me.TabPage10.Controls.Add(Me.GroupBox10)
        Me.TabPage10.Location = New System.Drawing.Point(4, 21)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(655, 541)
        Me.TabPage10.TabIndex = 1
        Me.TabPage10.Text = "筒体数据"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(6, 284)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(337, 249)
        Me.GroupBox9.TabIndex = 1
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "外压圆筒设计参数"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.CheckBox3)
        Me.GroupBox10.Controls.Add(Me.TextBox27)
        Me.GroupBox10.Controls.Add(Me.Label27)
        Me.GroupBox10.Controls.Add(Me.TextBox28)
        Me.GroupBox10.Controls.Add(Me.Label28)
        Me.GroupBox10.Controls.Add(Me.TextBox29)
        Me.GroupBox10.Controls.Add(Me.Label29)
        Me.GroupBox10.Controls.Add(Me.TextBox30)
        Me.GroupBox10.Controls.Add(Me.Label30)
        Me.GroupBox10.Controls.Add(Me.TextBox31)
        Me.GroupBox10.Controls.Add(Me.Label31)
        Me.GroupBox10.Controls.Add(Me.TextBox32)
        Me.GroupBox10.Controls.Add(Me.Label32)
        Me.GroupBox10.Controls.Add(Me.TextBox33)
        Me.GroupBox10.Controls.Add(Me.Label33)
        Me.GroupBox10.Controls.Add(Me.TextBox34)
        Me.GroupBox10.Controls.Add(Me.Label34)
        Me.GroupBox10.Controls.Add(Me.TextBox35)
        Me.GroupBox10.Controls.Add(Me.Label35)
        Me.GroupBox10.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(6, 18)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(526, 249)
        Me.GroupBox10.TabIndex = 0
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "筒体数据"
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(278, 210)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(152, 18)
        Me.CheckBox3.TabIndex = 26
        Me.CheckBox3.Text = "指定钢板负偏差为零"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(129, 203)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(121, 23)
        Me.TextBox27.TabIndex = 25
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(6, 211)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(126, 14)
        Me.Label27.TabIndex = 24
        Me.Label27.Text = "设计压力（MPa）："
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(398, 160)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(121, 23)
        Me.TextBox28.TabIndex = 23
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(275, 168)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(126, 14)
        Me.Label28.TabIndex = 22
        Me.Label28.Text = "设计压力（MPa）："
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(398, 115)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(121, 23)
        Me.TextBox29.TabIndex = 21
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(275, 123)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(126, 14)
        Me.Label29.TabIndex = 20
        Me.Label29.Text = "设计压力（MPa）："
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(398, 74)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(121, 23)
        Me.TextBox30.TabIndex = 19
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(275, 82)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(126, 14)
        Me.Label30.TabIndex = 18
        Me.Label30.Text = "设计压力（MPa）："
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(398, 31)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(121, 23)
        Me.TextBox31.TabIndex = 17
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(275, 39)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(126, 14)
        Me.Label31.TabIndex = 16
        Me.Label31.Text = "设计压力（MPa）："
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(129, 160)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(121, 23)
        Me.TextBox32.TabIndex = 15
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(6, 168)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(126, 14)
        Me.Label32.TabIndex = 14
        Me.Label32.Text = "设计压力（MPa）："
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(129, 115)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(121, 23)
        Me.TextBox33.TabIndex = 13
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(6, 123)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(126, 14)
        Me.Label33.TabIndex = 12
        Me.Label33.Text = "设计压力（MPa）："
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(129, 74)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(121, 23)
        Me.TextBox34.TabIndex = 11
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(6, 82)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(126, 14)
        Me.Label34.TabIndex = 10
        Me.Label34.Text = "设计压力（MPa）："
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(129, 31)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(121, 23)
        Me.TextBox35.TabIndex = 9
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(6, 39)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(126, 14)
        Me.Label35.TabIndex = 8
        Me.Label35.Text = "设计压力（MPa）："
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.TabControl4)
        Me.TabPage11.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TabPage11.Location = New System.Drawing.Point(4, 21)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(540, 541)
        Me.TabPage11.TabIndex = 2
        Me.TabPage11.Text = "上封头"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'TabControl4
        '
        Me.TabControl4.Controls.Add(Me.TabPage12)
        Me.TabControl4.Controls.Add(Me.TabPage13)
        Me.TabControl4.Controls.Add(Me.TabPage14)
        Me.TabControl4.Controls.Add(Me.TabPage15)
        Me.TabControl4.Controls.Add(Me.TabPage16)
        Me.TabControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl4.Location = New System.Drawing.Point(3, 3)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(534, 535)
        Me.TabControl4.TabIndex = 38
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.TextBox36)
        Me.TabPage12.Controls.Add(Me.Label36)
        Me.TabPage12.Controls.Add(Me.TextBox37)
        Me.TabPage12.Controls.Add(Me.Label37)
        Me.TabPage12.Controls.Add(Me.TextBox38)
        Me.TabPage12.Controls.Add(Me.Label38)
        Me.TabPage12.Controls.Add(Me.TextBox39)
        Me.TabPage12.Controls.Add(Me.Label39)
        Me.TabPage12.Controls.Add(Me.TextBox40)
        Me.TabPage12.Controls.Add(Me.Label40)
        Me.TabPage12.Controls.Add(Me.ComboBox2)
        Me.TabPage12.Controls.Add(Me.CheckBox4)
        Me.TabPage12.Controls.Add(Me.GroupBox11)
        Me.TabPage12.Controls.Add(Me.GroupBox12)
        Me.TabPage12.Controls.Add(Me.TextBox41)
        Me.TabPage12.Controls.Add(Me.Label41)
        Me.TabPage12.Controls.Add(Me.TextBox42)
        Me.TabPage12.Controls.Add(Me.Label42)
        Me.TabPage12.Controls.Add(Me.TextBox43)
        Me.TabPage12.Controls.Add(Me.Label43)
        Me.TabPage12.Controls.Add(Me.TextBox44)
        Me.TabPage12.Controls.Add(Me.Label44)
        Me.TabPage12.Location = New System.Drawing.Point(4, 23)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(526, 508)
        Me.TabPage12.TabIndex = 0
        Me.TabPage12.Text = "封头数据"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(399, 378)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(121, 23)
        Me.TextBox36.TabIndex = 59
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(276, 386)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(126, 14)
        Me.Label36.TabIndex = 58
        Me.Label36.Text = "设计压力（MPa）："
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(399, 339)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(121, 23)
        Me.TextBox37.TabIndex = 57
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(276, 347)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(126, 14)
        Me.Label37.TabIndex = 56
        Me.Label37.Text = "设计压力（MPa）："
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(399, 294)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(121, 23)
        Me.TextBox38.TabIndex = 55
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(276, 302)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(126, 14)
        Me.Label38.TabIndex = 54
        Me.Label38.Text = "设计压力（MPa）："
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(399, 253)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(121, 23)
        Me.TextBox39.TabIndex = 53
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(276, 261)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(126, 14)
        Me.Label39.TabIndex = 52
        Me.Label39.Text = "设计压力（MPa）："
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(399, 210)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(121, 23)
        Me.TextBox40.TabIndex = 51
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(276, 218)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(126, 14)
        Me.Label40.TabIndex = 50
        Me.Label40.Text = "设计压力（MPa）："
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(279, 137)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(108, 22)
        Me.ComboBox2.TabIndex = 49
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(281, 103)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(89, 18)
        Me.CheckBox4.TabIndex = 48
        Me.CheckBox4.Text = "CheckBox4"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.RadioButton17)
        Me.GroupBox11.Controls.Add(Me.RadioButton18)
        Me.GroupBox11.Location = New System.Drawing.Point(281, 19)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(241, 65)
        Me.GroupBox11.TabIndex = 47
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "材料类型"
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.Location = New System.Drawing.Point(131, 31)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(81, 18)
        Me.RadioButton17.TabIndex = 1
        Me.RadioButton17.TabStop = True
        Me.RadioButton17.Text = "气压试验"
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'RadioButton18
        '
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.Location = New System.Drawing.Point(25, 31)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(81, 18)
        Me.RadioButton18.TabIndex = 0
        Me.RadioButton18.TabStop = True
        Me.RadioButton18.Text = "液压试验"
        Me.RadioButton18.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.RadioButton19)
        Me.GroupBox12.Controls.Add(Me.RadioButton20)
        Me.GroupBox12.Controls.Add(Me.RadioButton21)
        Me.GroupBox12.Controls.Add(Me.RadioButton22)
        Me.GroupBox12.Controls.Add(Me.RadioButton23)
        Me.GroupBox12.Controls.Add(Me.RadioButton24)
        Me.GroupBox12.Controls.Add(Me.RadioButton25)
        Me.GroupBox12.Controls.Add(Me.RadioButton26)
        Me.GroupBox12.Controls.Add(Me.RadioButton27)
        Me.GroupBox12.Controls.Add(Me.RadioButton28)
        Me.GroupBox12.Location = New System.Drawing.Point(9, 199)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(261, 202)
        Me.GroupBox12.TabIndex = 46
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "封头类型"
        '
        'RadioButton19
        '
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.Location = New System.Drawing.Point(103, 168)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(151, 18)
        Me.RadioButton19.TabIndex = 9
        Me.RadioButton19.TabStop = True
        Me.RadioButton19.Text = "两端有折边锥形封头"
        Me.RadioButton19.UseVisualStyleBackColor = True
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.Location = New System.Drawing.Point(6, 168)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(95, 18)
        Me.RadioButton20.TabIndex = 8
        Me.RadioButton20.TabStop = True
        Me.RadioButton20.Text = "半球形封头"
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.Location = New System.Drawing.Point(103, 135)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(151, 18)
        Me.RadioButton21.TabIndex = 7
        Me.RadioButton21.TabStop = True
        Me.RadioButton21.Text = "两端有折边锥形封头"
        Me.RadioButton21.UseVisualStyleBackColor = True
        '
        'RadioButton22
        '
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.Location = New System.Drawing.Point(6, 135)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(95, 18)
        Me.RadioButton22.TabIndex = 6
        Me.RadioButton22.TabStop = True
        Me.RadioButton22.Text = "半球形封头"
        Me.RadioButton22.UseVisualStyleBackColor = True
        '
        'RadioButton23
        '
        Me.RadioButton23.AutoSize = True
        Me.RadioButton23.Location = New System.Drawing.Point(103, 65)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(151, 18)
        Me.RadioButton23.TabIndex = 5
        Me.RadioButton23.TabStop = True
        Me.RadioButton23.Text = "两端有折边锥形封头"
        Me.RadioButton23.UseVisualStyleBackColor = True
        '
        'RadioButton24
        '
        Me.RadioButton24.AutoSize = True
        Me.RadioButton24.Location = New System.Drawing.Point(6, 65)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Size = New System.Drawing.Size(95, 18)
        Me.RadioButton24.TabIndex = 4
        Me.RadioButton24.TabStop = True
        Me.RadioButton24.Text = "半球形封头"
        Me.RadioButton24.UseVisualStyleBackColor = True
        '
        'RadioButton25
        '
        Me.RadioButton25.AutoSize = True
        Me.RadioButton25.Location = New System.Drawing.Point(103, 98)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Size = New System.Drawing.Size(151, 18)
        Me.RadioButton25.TabIndex = 3
        Me.RadioButton25.TabStop = True
        Me.RadioButton25.Text = "两端有折边锥形封头"
        Me.RadioButton25.UseVisualStyleBackColor = True
        '
        'RadioButton26
        '
        Me.RadioButton26.AutoSize = True
        Me.RadioButton26.Location = New System.Drawing.Point(6, 98)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.Size = New System.Drawing.Size(95, 18)
        Me.RadioButton26.TabIndex = 2
        Me.RadioButton26.TabStop = True
        Me.RadioButton26.Text = "半球形封头"
        Me.RadioButton26.UseVisualStyleBackColor = True
        '
        'RadioButton27
        '
        Me.RadioButton27.AutoSize = True
        Me.RadioButton27.Location = New System.Drawing.Point(107, 31)
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.Size = New System.Drawing.Size(151, 18)
        Me.RadioButton27.TabIndex = 1
        Me.RadioButton27.TabStop = True
        Me.RadioButton27.Text = "两端有折边锥形封头"
        Me.RadioButton27.UseVisualStyleBackColor = True
        '
        'RadioButton28
        '
        Me.RadioButton28.AutoSize = True
        Me.RadioButton28.Location = New System.Drawing.Point(6, 31)
        Me.RadioButton28.Name = "RadioButton28"
        Me.RadioButton28.Size = New System.Drawing.Size(95, 18)
        Me.RadioButton28.TabIndex = 0
        Me.RadioButton28.TabStop = True
        Me.RadioButton28.Text = "半球形封头"
        Me.RadioButton28.UseVisualStyleBackColor = True
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(129, 148)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(121, 23)
        Me.TextBox41.TabIndex = 45
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(6, 156)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(126, 14)
        Me.Label41.TabIndex = 44
        Me.Label41.Text = "设计压力（MPa）："
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(129, 103)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(121, 23)
        Me.TextBox42.TabIndex = 43
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(6, 111)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(126, 14)
        Me.Label42.TabIndex = 42
        Me.Label42.Text = "设计压力（MPa）："
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(129, 62)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(121, 23)
        Me.TextBox43.TabIndex = 41
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(6, 70)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(126, 14)
        Me.Label43.TabIndex = 40
        Me.Label43.Text = "设计压力（MPa）："
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(129, 19)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(121, 23)
        Me.TextBox44.TabIndex = 39
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(6, 27)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(126, 14)
        Me.Label44.TabIndex = 38
        Me.Label44.Text = "设计压力（MPa）："
        '
        'TabPage13
        '
        Me.TabPage13.Location = New System.Drawing.Point(4, 23)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(526, 508)
        Me.TabPage13.TabIndex = 1
        Me.TabPage13.Text = "平盖类型"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'TabPage14
        '
        Me.TabPage14.Location = New System.Drawing.Point(4, 23)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage14.Size = New System.Drawing.Size(526, 508)
        Me.TabPage14.TabIndex = 2
        Me.TabPage14.Text = "筒体数据"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'TabPage15
        '
        Me.TabPage15.Location = New System.Drawing.Point(4, 23)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(526, 508)
        Me.TabPage15.TabIndex = 3
        Me.TabPage15.Text = "螺栓及垫片结构参数"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'TabPage16
        '
        Me.TabPage16.Location = New System.Drawing.Point(4, 23)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage16.Size = New System.Drawing.Size(526, 508)
        Me.TabPage16.TabIndex = 4
        Me.TabPage16.Text = "大开孔平盖接管数据"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(131, 31)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton1.TabIndex = 1
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "气压试验"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(25, 31)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton2.TabIndex = 0
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "液压试验"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton29
        '
        Me.RadioButton29.AutoSize = True
        Me.RadioButton29.Location = New System.Drawing.Point(103, 168)
        Me.RadioButton29.Name = "RadioButton29"
        Me.RadioButton29.Size = New System.Drawing.Size(131, 16)
        Me.RadioButton29.TabIndex = 9
        Me.RadioButton29.TabStop = True
        Me.RadioButton29.Text = "两端有折边锥形封头"
        Me.RadioButton29.UseVisualStyleBackColor = True
        '
        'RadioButton30
        '
        Me.RadioButton30.AutoSize = True
        Me.RadioButton30.Location = New System.Drawing.Point(6, 168)
        Me.RadioButton30.Name = "RadioButton30"
        Me.RadioButton30.Size = New System.Drawing.Size(83, 16)
        Me.RadioButton30.TabIndex = 8
        Me.RadioButton30.TabStop = True
        Me.RadioButton30.Text = "半球形封头"
        Me.RadioButton30.UseVisualStyleBackColor = True
        '
        'RadioButton31
        '
        Me.RadioButton31.AutoSize = True
        Me.RadioButton31.Location = New System.Drawing.Point(103, 135)
        Me.RadioButton31.Name = "RadioButton31"
        Me.RadioButton31.Size = New System.Drawing.Size(131, 16)
        Me.RadioButton31.TabIndex = 7
        Me.RadioButton31.TabStop = True
        Me.RadioButton31.Text = "两端有折边锥形封头"
        Me.RadioButton31.UseVisualStyleBackColor = True
        '
        'RadioButton32
        '
        Me.RadioButton32.AutoSize = True
        Me.RadioButton32.Location = New System.Drawing.Point(6, 135)
        Me.RadioButton32.Name = "RadioButton32"
        Me.RadioButton32.Size = New System.Drawing.Size(83, 16)
        Me.RadioButton32.TabIndex = 6
        Me.RadioButton32.TabStop = True
        Me.RadioButton32.Text = "半球形封头"
        Me.RadioButton32.UseVisualStyleBackColor = True
        '
        'RadioButton33
        '
        Me.RadioButton33.AutoSize = True
        Me.RadioButton33.Location = New System.Drawing.Point(103, 65)
        Me.RadioButton33.Name = "RadioButton33"
        Me.RadioButton33.Size = New System.Drawing.Size(131, 16)
        Me.RadioButton33.TabIndex = 5
        Me.RadioButton33.TabStop = True
        Me.RadioButton33.Text = "两端有折边锥形封头"
        Me.RadioButton33.UseVisualStyleBackColor = True
        '
        'RadioButton34
        '
        Me.RadioButton34.AutoSize = True
        Me.RadioButton34.Location = New System.Drawing.Point(6, 65)
        Me.RadioButton34.Name = "RadioButton34"
        Me.RadioButton34.Size = New System.Drawing.Size(83, 16)
        Me.RadioButton34.TabIndex = 4
        Me.RadioButton34.TabStop = True
        Me.RadioButton34.Text = "半球形封头"
        Me.RadioButton34.UseVisualStyleBackColor = True
        '
        'RadioButton35
        '
        Me.RadioButton35.AutoSize = True
        Me.RadioButton35.Location = New System.Drawing.Point(103, 98)
        Me.RadioButton35.Name = "RadioButton35"
        Me.RadioButton35.Size = New System.Drawing.Size(131, 16)
        Me.RadioButton35.TabIndex = 3
        Me.RadioButton35.TabStop = True
        Me.RadioButton35.Text = "两端有折边锥形封头"
        Me.RadioButton35.UseVisualStyleBackColor = True
        '
        'RadioButton36
        '
        Me.RadioButton36.AutoSize = True
        Me.RadioButton36.Location = New System.Drawing.Point(6, 98)
        Me.RadioButton36.Name = "RadioButton36"
        Me.RadioButton36.Size = New System.Drawing.Size(83, 16)
        Me.RadioButton36.TabIndex = 2
        Me.RadioButton36.TabStop = True
        Me.RadioButton36.Text = "半球形封头"
        Me.RadioButton36.UseVisualStyleBackColor = True
        '
        'RadioButton37
        '
        Me.RadioButton37.AutoSize = True
        Me.RadioButton37.Location = New System.Drawing.Point(107, 31)
        Me.RadioButton37.Name = "RadioButton37"
        Me.RadioButton37.Size = New System.Drawing.Size(131, 16)
        Me.RadioButton37.TabIndex = 1
        Me.RadioButton37.TabStop = True
        Me.RadioButton37.Text = "两端有折边锥形封头"
        Me.RadioButton37.UseVisualStyleBackColor = True
        '
        'RadioButton38
        '
        Me.RadioButton38.AutoSize = True
        Me.RadioButton38.Location = New System.Drawing.Point(6, 31)
        Me.RadioButton38.Name = "RadioButton38"
        Me.RadioButton38.Size = New System.Drawing.Size(83, 16)
        Me.RadioButton38.TabIndex = 0
        Me.RadioButton38.TabStop = True
        Me.RadioButton38.Text = "半球形封头"
        Me.RadioButton38.UseVisualStyleBackColor = True
        '
        '内压筒体壁厚计算
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(907, 613)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "内压筒体壁厚计算"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "内压筒体与封头壁厚及质量的计算"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TabControlMain.ResumeLayout(False)
        Me.TabPage10ZhuTiCanShu.ResumeLayout(False)
        Me.TabPage10ZhuTiCanShu.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.TabPage11.ResumeLayout(False)
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl4 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton23 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton24 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton25 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton26 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton27 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton28 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage16 As System.Windows.Forms.TabPage
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton29 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton30 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton31 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton32 As System.Windows.Forms.RadioButton
End Class
