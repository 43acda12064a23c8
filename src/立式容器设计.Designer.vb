Partial Class 立式容器设计
    Inherits System.Windows.Forms.Form

    '注意: 以下是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(立式容器设计))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStrip10 = New System.Windows.Forms.ToolStripSplitButton
        Me.ToolStrip11 = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip12 = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip13 = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip14 = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip15 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStrip20 = New System.Windows.Forms.ToolStripSplitButton
        Me.ToolStrip21 = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip22 = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip23 = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip24 = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip25 = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip26 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStrip30 = New System.Windows.Forms.ToolStripSplitButton
        Me.ToolStrip31 = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip32 = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip33 = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip34 = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip35 = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip36 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStrip40 = New System.Windows.Forms.ToolStripSplitButton
        Me.ToolStrip41 = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip42 = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip43 = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip44 = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip45 = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip46 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStrip50 = New System.Windows.Forms.ToolStripSplitButton
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripSeparator
        Me.TabControlMain = New System.Windows.Forms.TabControl
        Me.TabPage10ZhuTiCanShu = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.RadioButton10QiYaShiYan = New System.Windows.Forms.RadioButton
        Me.RadioButton10YeYaShiYan = New System.Windows.Forms.RadioButton
        Me.TextBox10ShiYanYaLi = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox10GongChengZhiJing = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox10SheJiWenDu = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox10SheJiYaLi = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabPage20TongTiShuJu = New System.Windows.Forms.TabPage
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage21TongTiShuJu = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.RadioButton21DuanJian = New System.Windows.Forms.RadioButton
        Me.RadioButton21GuanCai = New System.Windows.Forms.RadioButton
        Me.RadioButton21BanCai = New System.Windows.Forms.RadioButton
        Me.ComboBox21CaiLiao = New System.Windows.Forms.ComboBox
        Me.CheckBox21ZhiDingGangBanFuPianCha = New System.Windows.Forms.CheckBox
        Me.TextBox21HanJieJieTouXiShu = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBox21ChangWuQuFu = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBox21ChangWuXuYongYingLi = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBox21SheJiWenDuXuYongYingLi = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox21TongTiMingYiHouDu = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox21FuShiYuLiang = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox21TongTiChangDu = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBox21YeZhuJingYaLi = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TabPage22WaiYaTongTiSheJiCanShu = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.TabControlShangFengTou = New System.Windows.Forms.TabControl
        Me.TabPage31FengTouShuJun = New System.Windows.Forms.TabPage
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.RadioButton13 = New System.Windows.Forms.RadioButton
        Me.RadioButton14 = New System.Windows.Forms.RadioButton
        Me.RadioButton11 = New System.Windows.Forms.RadioButton
        Me.RadioButton12 = New System.Windows.Forms.RadioButton
        Me.RadioButton9 = New System.Windows.Forms.RadioButton
        Me.RadioButton10 = New System.Windows.Forms.RadioButton
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.TabPage17 = New System.Windows.Forms.TabPage
        Me.TabControl6 = New System.Windows.Forms.TabControl
        Me.TabPage31 = New System.Windows.Forms.TabPage
        Me.TextBox45 = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.TextBox46 = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.TextBox47 = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.TextBox48 = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.TextBox49 = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.RadioButton29 = New System.Windows.Forms.RadioButton
        Me.RadioButton30 = New System.Windows.Forms.RadioButton
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.RadioButton31 = New System.Windows.Forms.RadioButton
        Me.RadioButton32 = New System.Windows.Forms.RadioButton
        Me.RadioButton33 = New System.Windows.Forms.RadioButton
        Me.RadioButton34 = New System.Windows.Forms.RadioButton
        Me.RadioButton35 = New System.Windows.Forms.RadioButton
        Me.RadioButton36 = New System.Windows.Forms.RadioButton
        Me.RadioButton37 = New System.Windows.Forms.RadioButton
        Me.RadioButton38 = New System.Windows.Forms.RadioButton
        Me.RadioButton39 = New System.Windows.Forms.RadioButton
        Me.RadioButton40 = New System.Windows.Forms.RadioButton
        Me.TextBox50 = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.TextBox51 = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.TextBox52 = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.TextBox53 = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.TabPage32 = New System.Windows.Forms.TabPage
        Me.TabPage33 = New System.Windows.Forms.TabPage
        Me.TabPage34 = New System.Windows.Forms.TabPage
        Me.TabPage35 = New System.Windows.Forms.TabPage
        Me.TabPage18 = New System.Windows.Forms.TabPage
        Me.TabControl5 = New System.Windows.Forms.TabControl
        Me.TabPage28 = New System.Windows.Forms.TabPage
        Me.TabPage29 = New System.Windows.Forms.TabPage
        Me.TabPage30 = New System.Windows.Forms.TabPage
        Me.TabPage19 = New System.Windows.Forms.TabPage
        Me.TabControl3 = New System.Windows.Forms.TabControl
        Me.TabPage20 = New System.Windows.Forms.TabPage
        Me.TabPage21 = New System.Windows.Forms.TabPage
        Me.TabPage22 = New System.Windows.Forms.TabPage
        Me.TabPage23 = New System.Windows.Forms.TabPage
        Me.TabPage24 = New System.Windows.Forms.TabPage
        Me.TabPage25 = New System.Windows.Forms.TabPage
        Me.TabPage26 = New System.Windows.Forms.TabPage
        Me.TabPage27 = New System.Windows.Forms.TabPage
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.RadioButton15 = New System.Windows.Forms.RadioButton
        Me.RadioButton16 = New System.Windows.Forms.RadioButton
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.TabControl4 = New System.Windows.Forms.TabControl
        Me.TabPage12 = New System.Windows.Forms.TabPage
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.RadioButton17 = New System.Windows.Forms.RadioButton
        Me.RadioButton18 = New System.Windows.Forms.RadioButton
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.RadioButton19 = New System.Windows.Forms.RadioButton
        Me.RadioButton20 = New System.Windows.Forms.RadioButton
        Me.RadioButton21 = New System.Windows.Forms.RadioButton
        Me.RadioButton22 = New System.Windows.Forms.RadioButton
        Me.RadioButton23 = New System.Windows.Forms.RadioButton
        Me.RadioButton24 = New System.Windows.Forms.RadioButton
        Me.RadioButton25 = New System.Windows.Forms.RadioButton
        Me.RadioButton26 = New System.Windows.Forms.RadioButton
        Me.RadioButton27 = New System.Windows.Forms.RadioButton
        Me.RadioButton28 = New System.Windows.Forms.RadioButton
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.TabPage13 = New System.Windows.Forms.TabPage
        Me.TabPage14 = New System.Windows.Forms.TabPage
        Me.TabPage15 = New System.Windows.Forms.TabPage
        Me.TabPage16 = New System.Windows.Forms.TabPage
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.TabControlMain.SuspendLayout()
        Me.TabPage10ZhuTiCanShu.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage20TongTiShuJu.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage21TongTiShuJu.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.TabPage22WaiYaTongTiSheJiCanShu.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabControlShangFengTou.SuspendLayout()
        Me.TabPage31FengTouShuJun.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        Me.TabControl6.SuspendLayout()
        Me.TabPage31.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        Me.TabControl5.SuspendLayout()
        Me.TabPage19.SuspendLayout()
        Me.TabControl3.SuspendLayout()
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
        Me.SplitContainer1.Size = New System.Drawing.Size(792, 566)
        Me.SplitContainer1.SplitterDistance = 89
        Me.SplitContainer1.TabIndex = 0
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStrip10, Me.ToolStrip11, Me.ToolStrip12, Me.ToolStrip13, Me.ToolStrip14, Me.ToolStrip15, Me.ToolStripSeparator1, Me.ToolStrip20, Me.ToolStrip21, Me.ToolStrip22, Me.ToolStrip23, Me.ToolStrip24, Me.ToolStrip25, Me.ToolStrip26, Me.ToolStripSeparator2, Me.ToolStrip30, Me.ToolStrip31, Me.ToolStrip32, Me.ToolStrip33, Me.ToolStrip34, Me.ToolStrip35, Me.ToolStrip36, Me.ToolStripSeparator3, Me.ToolStrip40, Me.ToolStrip41, Me.ToolStrip42, Me.ToolStrip43, Me.ToolStrip44, Me.ToolStrip45, Me.ToolStrip46, Me.ToolStripSeparator4, Me.ToolStrip50, Me.ToolStripButton13})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStrip1.Size = New System.Drawing.Size(89, 566)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStrip10
        '
        Me.ToolStrip10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStrip10.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ToolStrip10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ToolStrip10.Image = CType(resources.GetObject("ToolStrip10.Image"), System.Drawing.Image)
        Me.ToolStrip10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStrip10.Name = "ToolStrip10"
        Me.ToolStrip10.Size = New System.Drawing.Size(87, 18)
        Me.ToolStrip10.Text = "文件"
        '
        'ToolStrip11
        '
        Me.ToolStrip11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStrip11.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ToolStrip11.ForeColor = System.Drawing.Color.Blue
        Me.ToolStrip11.Image = CType(resources.GetObject("ToolStrip11.Image"), System.Drawing.Image)
        Me.ToolStrip11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStrip11.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStrip11.Name = "ToolStrip11"
        Me.ToolStrip11.Size = New System.Drawing.Size(87, 18)
        Me.ToolStrip11.Text = "新建"
        Me.ToolStrip11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStrip12
        '
        Me.ToolStrip12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStrip12.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ToolStrip12.ForeColor = System.Drawing.Color.Blue
        Me.ToolStrip12.Image = CType(resources.GetObject("ToolStrip12.Image"), System.Drawing.Image)
        Me.ToolStrip12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStrip12.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStrip12.Name = "ToolStrip12"
        Me.ToolStrip12.Size = New System.Drawing.Size(87, 18)
        Me.ToolStrip12.Text = "打开"
        Me.ToolStrip12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStrip13
        '
        Me.ToolStrip13.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStrip13.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ToolStrip13.ForeColor = System.Drawing.Color.Blue
        Me.ToolStrip13.Image = CType(resources.GetObject("ToolStrip13.Image"), System.Drawing.Image)
        Me.ToolStrip13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStrip13.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStrip13.Name = "ToolStrip13"
        Me.ToolStrip13.Size = New System.Drawing.Size(87, 18)
        Me.ToolStrip13.Text = "保存"
        Me.ToolStrip13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStrip14
        '
        Me.ToolStrip14.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStrip14.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ToolStrip14.ForeColor = System.Drawing.Color.Blue
        Me.ToolStrip14.Image = CType(resources.GetObject("ToolStrip14.Image"), System.Drawing.Image)
        Me.ToolStrip14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStrip14.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStrip14.Name = "ToolStrip14"
        Me.ToolStrip14.Size = New System.Drawing.Size(87, 18)
        Me.ToolStrip14.Text = "另存为"
        Me.ToolStrip14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStrip15
        '
        Me.ToolStrip15.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStrip15.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ToolStrip15.ForeColor = System.Drawing.Color.Blue
        Me.ToolStrip15.Image = CType(resources.GetObject("ToolStrip15.Image"), System.Drawing.Image)
        Me.ToolStrip15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStrip15.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStrip15.Name = "ToolStrip15"
        Me.ToolStrip15.Size = New System.Drawing.Size(87, 18)
        Me.ToolStrip15.Text = "退出"
        Me.ToolStrip15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(87, 6)
        '
        'ToolStrip20
        '
        Me.ToolStrip20.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStrip20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ToolStrip20.Image = CType(resources.GetObject("ToolStrip20.Image"), System.Drawing.Image)
        Me.ToolStrip20.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStrip20.Name = "ToolStrip20"
        Me.ToolStrip20.Size = New System.Drawing.Size(87, 18)
        Me.ToolStrip20.Text = "数据"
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
        Me.ToolStrip21.Size = New System.Drawing.Size(87, 18)
        Me.ToolStrip21.Text = "主体参数"
        Me.ToolStrip21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStrip21.Visible = False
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
        Me.ToolStrip22.Size = New System.Drawing.Size(87, 18)
        Me.ToolStrip22.Text = "筒体"
        Me.ToolStrip22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStrip22.Visible = False
        '
        'ToolStrip23
        '
        Me.ToolStrip23.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStrip23.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ToolStrip23.ForeColor = System.Drawing.Color.Blue
        Me.ToolStrip23.Image = CType(resources.GetObject("ToolStrip23.Image"), System.Drawing.Image)
        Me.ToolStrip23.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStrip23.Name = "ToolStrip23"
        Me.ToolStrip23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStrip23.Size = New System.Drawing.Size(87, 18)
        Me.ToolStrip23.Text = "上封头"
        Me.ToolStrip23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStrip23.Visible = False
        '
        'ToolStrip24
        '
        Me.ToolStrip24.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStrip24.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ToolStrip24.ForeColor = System.Drawing.Color.Blue
        Me.ToolStrip24.Image = CType(resources.GetObject("ToolStrip24.Image"), System.Drawing.Image)
        Me.ToolStrip24.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStrip24.Name = "ToolStrip24"
        Me.ToolStrip24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStrip24.Size = New System.Drawing.Size(87, 18)
        Me.ToolStrip24.Text = "下封头"
        Me.ToolStrip24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStrip24.Visible = False
        '
        'ToolStrip25
        '
        Me.ToolStrip25.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStrip25.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ToolStrip25.ForeColor = System.Drawing.Color.Blue
        Me.ToolStrip25.Image = CType(resources.GetObject("ToolStrip25.Image"), System.Drawing.Image)
        Me.ToolStrip25.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStrip25.Name = "ToolStrip25"
        Me.ToolStrip25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStrip25.Size = New System.Drawing.Size(87, 18)
        Me.ToolStrip25.Text = "设备法兰"
        Me.ToolStrip25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStrip25.Visible = False
        '
        'ToolStrip26
        '
        Me.ToolStrip26.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStrip26.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ToolStrip26.ForeColor = System.Drawing.Color.Blue
        Me.ToolStrip26.Image = CType(resources.GetObject("ToolStrip26.Image"), System.Drawing.Image)
        Me.ToolStrip26.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStrip26.Name = "ToolStrip26"
        Me.ToolStrip26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStrip26.Size = New System.Drawing.Size(87, 18)
        Me.ToolStrip26.Text = "开孔补强"
        Me.ToolStrip26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStrip26.Visible = False
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(87, 6)
        '
        'ToolStrip30
        '
        Me.ToolStrip30.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStrip30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ToolStrip30.Image = CType(resources.GetObject("ToolStrip30.Image"), System.Drawing.Image)
        Me.ToolStrip30.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStrip30.Name = "ToolStrip30"
        Me.ToolStrip30.Size = New System.Drawing.Size(87, 18)
        Me.ToolStrip30.Text = "计算"
        '
        'ToolStrip31
        '
        Me.ToolStrip31.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStrip31.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ToolStrip31.ForeColor = System.Drawing.Color.Blue
        Me.ToolStrip31.Image = CType(resources.GetObject("ToolStrip31.Image"), System.Drawing.Image)
        Me.ToolStrip31.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStrip31.Name = "ToolStrip31"
        Me.ToolStrip31.Size = New System.Drawing.Size(87, 18)
        Me.ToolStrip31.Text = "设备计算"
        Me.ToolStrip31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStrip31.Visible = False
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
        Me.ToolStrip32.Size = New System.Drawing.Size(87, 18)
        Me.ToolStrip32.Text = "筒体"
        Me.ToolStrip32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStrip32.Visible = False
        '
        'ToolStrip33
        '
        Me.ToolStrip33.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStrip33.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ToolStrip33.ForeColor = System.Drawing.Color.Blue
        Me.ToolStrip33.Image = CType(resources.GetObject("ToolStrip33.Image"), System.Drawing.Image)
        Me.ToolStrip33.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStrip33.Name = "ToolStrip33"
        Me.ToolStrip33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStrip33.Size = New System.Drawing.Size(87, 18)
        Me.ToolStrip33.Text = "上封头"
        Me.ToolStrip33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStrip33.Visible = False
        '
        'ToolStrip34
        '
        Me.ToolStrip34.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStrip34.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ToolStrip34.ForeColor = System.Drawing.Color.Blue
        Me.ToolStrip34.Image = CType(resources.GetObject("ToolStrip34.Image"), System.Drawing.Image)
        Me.ToolStrip34.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStrip34.Name = "ToolStrip34"
        Me.ToolStrip34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStrip34.Size = New System.Drawing.Size(87, 18)
        Me.ToolStrip34.Text = "下封头"
        Me.ToolStrip34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStrip34.Visible = False
        '
        'ToolStrip35
        '
        Me.ToolStrip35.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStrip35.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ToolStrip35.ForeColor = System.Drawing.Color.Blue
        Me.ToolStrip35.Image = CType(resources.GetObject("ToolStrip35.Image"), System.Drawing.Image)
        Me.ToolStrip35.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStrip35.Name = "ToolStrip35"
        Me.ToolStrip35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStrip35.Size = New System.Drawing.Size(87, 18)
        Me.ToolStrip35.Text = "设备法兰"
        Me.ToolStrip35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStrip35.Visible = False
        '
        'ToolStrip36
        '
        Me.ToolStrip36.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStrip36.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ToolStrip36.ForeColor = System.Drawing.Color.Blue
        Me.ToolStrip36.Image = CType(resources.GetObject("ToolStrip36.Image"), System.Drawing.Image)
        Me.ToolStrip36.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStrip36.Name = "ToolStrip36"
        Me.ToolStrip36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStrip36.Size = New System.Drawing.Size(87, 18)
        Me.ToolStrip36.Text = "开孔补强"
        Me.ToolStrip36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStrip36.Visible = False
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(87, 6)
        '
        'ToolStrip40
        '
        Me.ToolStrip40.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStrip40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ToolStrip40.Image = CType(resources.GetObject("ToolStrip40.Image"), System.Drawing.Image)
        Me.ToolStrip40.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStrip40.Name = "ToolStrip40"
        Me.ToolStrip40.Size = New System.Drawing.Size(87, 18)
        Me.ToolStrip40.Text = "计算书"
        '
        'ToolStrip41
        '
        Me.ToolStrip41.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStrip41.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ToolStrip41.ForeColor = System.Drawing.Color.Blue
        Me.ToolStrip41.Image = CType(resources.GetObject("ToolStrip41.Image"), System.Drawing.Image)
        Me.ToolStrip41.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStrip41.Name = "ToolStrip41"
        Me.ToolStrip41.Size = New System.Drawing.Size(87, 18)
        Me.ToolStrip41.Text = "设备计算书"
        Me.ToolStrip41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStrip41.Visible = False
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
        Me.ToolStrip42.Size = New System.Drawing.Size(87, 18)
        Me.ToolStrip42.Text = "筒体"
        Me.ToolStrip42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStrip42.Visible = False
        '
        'ToolStrip43
        '
        Me.ToolStrip43.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStrip43.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ToolStrip43.ForeColor = System.Drawing.Color.Blue
        Me.ToolStrip43.Image = CType(resources.GetObject("ToolStrip43.Image"), System.Drawing.Image)
        Me.ToolStrip43.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStrip43.Name = "ToolStrip43"
        Me.ToolStrip43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStrip43.Size = New System.Drawing.Size(87, 18)
        Me.ToolStrip43.Text = "上封头"
        Me.ToolStrip43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStrip43.Visible = False
        '
        'ToolStrip44
        '
        Me.ToolStrip44.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStrip44.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ToolStrip44.ForeColor = System.Drawing.Color.Blue
        Me.ToolStrip44.Image = CType(resources.GetObject("ToolStrip44.Image"), System.Drawing.Image)
        Me.ToolStrip44.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStrip44.Name = "ToolStrip44"
        Me.ToolStrip44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStrip44.Size = New System.Drawing.Size(87, 18)
        Me.ToolStrip44.Text = "下封头"
        Me.ToolStrip44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStrip44.Visible = False
        '
        'ToolStrip45
        '
        Me.ToolStrip45.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStrip45.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ToolStrip45.ForeColor = System.Drawing.Color.Blue
        Me.ToolStrip45.Image = CType(resources.GetObject("ToolStrip45.Image"), System.Drawing.Image)
        Me.ToolStrip45.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStrip45.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStrip45.Name = "ToolStrip45"
        Me.ToolStrip45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStrip45.Size = New System.Drawing.Size(87, 18)
        Me.ToolStrip45.Text = "设备法兰"
        Me.ToolStrip45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStrip45.Visible = False
        '
        'ToolStrip46
        '
        Me.ToolStrip46.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStrip46.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ToolStrip46.ForeColor = System.Drawing.Color.Blue
        Me.ToolStrip46.Image = CType(resources.GetObject("ToolStrip46.Image"), System.Drawing.Image)
        Me.ToolStrip46.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStrip46.Name = "ToolStrip46"
        Me.ToolStrip46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStrip46.Size = New System.Drawing.Size(87, 18)
        Me.ToolStrip46.Text = "开孔补强"
        Me.ToolStrip46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStrip46.Visible = False
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(87, 6)
        '
        'ToolStrip50
        '
        Me.ToolStrip50.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStrip50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ToolStrip50.Image = CType(resources.GetObject("ToolStrip50.Image"), System.Drawing.Image)
        Me.ToolStrip50.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStrip50.Name = "ToolStrip50"
        Me.ToolStrip50.Size = New System.Drawing.Size(87, 18)
        Me.ToolStrip50.Text = "帮助"
        Me.ToolStrip50.ToolTipText = "帮助"
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.Size = New System.Drawing.Size(87, 6)
        '
        'TabControlMain
        '
        Me.TabControlMain.Controls.Add(Me.TabPage10ZhuTiCanShu)
        Me.TabControlMain.Controls.Add(Me.TabPage20TongTiShuJu)
        Me.TabControlMain.Controls.Add(Me.TabPage5)
        Me.TabControlMain.Controls.Add(Me.TabPage17)
        Me.TabControlMain.Controls.Add(Me.TabPage18)
        Me.TabControlMain.Controls.Add(Me.TabPage19)
        Me.TabControlMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlMain.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TabControlMain.Location = New System.Drawing.Point(0, 0)
        Me.TabControlMain.Name = "TabControlMain"
        Me.TabControlMain.SelectedIndex = 0
        Me.TabControlMain.Size = New System.Drawing.Size(699, 566)
        Me.TabControlMain.TabIndex = 0
        '
        'TabPage10ZhuTiCanShu
        '
        Me.TabPage10ZhuTiCanShu.Controls.Add(Me.GroupBox1)
        Me.TabPage10ZhuTiCanShu.Location = New System.Drawing.Point(4, 23)
        Me.TabPage10ZhuTiCanShu.Name = "TabPage10ZhuTiCanShu"
        Me.TabPage10ZhuTiCanShu.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10ZhuTiCanShu.Size = New System.Drawing.Size(691, 539)
        Me.TabPage10ZhuTiCanShu.TabIndex = 0
        Me.TabPage10ZhuTiCanShu.Text = "主体参数输入"
        Me.TabPage10ZhuTiCanShu.UseVisualStyleBackColor = True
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
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(342, 287)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "内筒主体设计参数"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButton10QiYaShiYan)
        Me.GroupBox2.Controls.Add(Me.RadioButton10YeYaShiYan)
        Me.GroupBox2.Location = New System.Drawing.Point(66, 197)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(241, 72)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "压力试验类型"
        '
        'RadioButton10QiYaShiYan
        '
        Me.RadioButton10QiYaShiYan.AutoSize = True
        Me.RadioButton10QiYaShiYan.Location = New System.Drawing.Point(132, 34)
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
        Me.RadioButton10YeYaShiYan.Location = New System.Drawing.Point(26, 34)
        Me.RadioButton10YeYaShiYan.Name = "RadioButton10YeYaShiYan"
        Me.RadioButton10YeYaShiYan.Size = New System.Drawing.Size(81, 18)
        Me.RadioButton10YeYaShiYan.TabIndex = 0
        Me.RadioButton10YeYaShiYan.TabStop = True
        Me.RadioButton10YeYaShiYan.Text = "液压试验"
        Me.RadioButton10YeYaShiYan.UseVisualStyleBackColor = True
        '
        'TextBox10ShiYanYaLi
        '
        Me.TextBox10ShiYanYaLi.Location = New System.Drawing.Point(186, 148)
        Me.TextBox10ShiYanYaLi.Name = "TextBox10ShiYanYaLi"
        Me.TextBox10ShiYanYaLi.Size = New System.Drawing.Size(121, 23)
        Me.TextBox10ShiYanYaLi.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(54, 160)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(126, 14)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "试验压力（MPa）："
        '
        'TextBox10GongChengZhiJing
        '
        Me.TextBox10GongChengZhiJing.Location = New System.Drawing.Point(186, 103)
        Me.TextBox10GongChengZhiJing.Name = "TextBox10GongChengZhiJing"
        Me.TextBox10GongChengZhiJing.Size = New System.Drawing.Size(121, 23)
        Me.TextBox10GongChengZhiJing.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(19, 114)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(161, 14)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "设备公称直径（ｍｍ）："
        '
        'TextBox10SheJiWenDu
        '
        Me.TextBox10SheJiWenDu.Location = New System.Drawing.Point(186, 62)
        Me.TextBox10SheJiWenDu.Name = "TextBox10SheJiWenDu"
        Me.TextBox10SheJiWenDu.Size = New System.Drawing.Size(121, 23)
        Me.TextBox10SheJiWenDu.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(61, 74)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(119, 14)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "设计温度（℃）："
        '
        'TextBox10SheJiYaLi
        '
        Me.TextBox10SheJiYaLi.Location = New System.Drawing.Point(186, 19)
        Me.TextBox10SheJiYaLi.Name = "TextBox10SheJiYaLi"
        Me.TextBox10SheJiYaLi.Size = New System.Drawing.Size(121, 23)
        Me.TextBox10SheJiYaLi.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(54, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(126, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "设计压力（MPa）："
        '
        'TabPage20TongTiShuJu
        '
        Me.TabPage20TongTiShuJu.Controls.Add(Me.TabControl1)
        Me.TabPage20TongTiShuJu.Location = New System.Drawing.Point(4, 23)
        Me.TabPage20TongTiShuJu.Name = "TabPage20TongTiShuJu"
        Me.TabPage20TongTiShuJu.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage20TongTiShuJu.Size = New System.Drawing.Size(691, 539)
        Me.TabPage20TongTiShuJu.TabIndex = 1
        Me.TabPage20TongTiShuJu.Text = "筒体数据"
        Me.TabPage20TongTiShuJu.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage21TongTiShuJu)
        Me.TabControl1.Controls.Add(Me.TabPage22WaiYaTongTiSheJiCanShu)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(3, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(685, 533)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage21TongTiShuJu
        '
        Me.TabPage21TongTiShuJu.Controls.Add(Me.GroupBox3)
        Me.TabPage21TongTiShuJu.Location = New System.Drawing.Point(4, 23)
        Me.TabPage21TongTiShuJu.Name = "TabPage21TongTiShuJu"
        Me.TabPage21TongTiShuJu.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage21TongTiShuJu.Size = New System.Drawing.Size(677, 506)
        Me.TabPage21TongTiShuJu.TabIndex = 0
        Me.TabPage21TongTiShuJu.Text = "筒体数据"
        Me.TabPage21TongTiShuJu.UseVisualStyleBackColor = True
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
        Me.GroupBox3.Location = New System.Drawing.Point(13, 18)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(633, 345)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "筒体数据"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.RadioButton21DuanJian)
        Me.GroupBox15.Controls.Add(Me.RadioButton21GuanCai)
        Me.GroupBox15.Controls.Add(Me.RadioButton21BanCai)
        Me.GroupBox15.Location = New System.Drawing.Point(14, 256)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(236, 74)
        Me.GroupBox15.TabIndex = 28
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "材料类型"
        '
        'RadioButton21DuanJian
        '
        Me.RadioButton21DuanJian.AutoSize = True
        Me.RadioButton21DuanJian.Location = New System.Drawing.Point(149, 33)
        Me.RadioButton21DuanJian.Name = "RadioButton21DuanJian"
        Me.RadioButton21DuanJian.Size = New System.Drawing.Size(53, 18)
        Me.RadioButton21DuanJian.TabIndex = 2
        Me.RadioButton21DuanJian.Text = "锻件"
        Me.RadioButton21DuanJian.UseVisualStyleBackColor = True
        '
        'RadioButton21GuanCai
        '
        Me.RadioButton21GuanCai.AutoSize = True
        Me.RadioButton21GuanCai.Location = New System.Drawing.Point(85, 33)
        Me.RadioButton21GuanCai.Name = "RadioButton21GuanCai"
        Me.RadioButton21GuanCai.Size = New System.Drawing.Size(53, 18)
        Me.RadioButton21GuanCai.TabIndex = 1
        Me.RadioButton21GuanCai.Text = "管材"
        Me.RadioButton21GuanCai.UseVisualStyleBackColor = True
        '
        'RadioButton21BanCai
        '
        Me.RadioButton21BanCai.AutoSize = True
        Me.RadioButton21BanCai.Location = New System.Drawing.Point(26, 33)
        Me.RadioButton21BanCai.Name = "RadioButton21BanCai"
        Me.RadioButton21BanCai.Size = New System.Drawing.Size(53, 18)
        Me.RadioButton21BanCai.TabIndex = 0
        Me.RadioButton21BanCai.Text = "板材"
        Me.RadioButton21BanCai.UseVisualStyleBackColor = True
        '
        'ComboBox21CaiLiao
        '
        Me.ComboBox21CaiLiao.FormattingEnabled = True
        Me.ComboBox21CaiLiao.Location = New System.Drawing.Point(407, 36)
        Me.ComboBox21CaiLiao.Name = "ComboBox21CaiLiao"
        Me.ComboBox21CaiLiao.Size = New System.Drawing.Size(198, 22)
        Me.ComboBox21CaiLiao.TabIndex = 27
        Me.ComboBox21CaiLiao.Text = "选择材料"
        '
        'CheckBox21ZhiDingGangBanFuPianCha
        '
        Me.CheckBox21ZhiDingGangBanFuPianCha.AutoSize = True
        Me.CheckBox21ZhiDingGangBanFuPianCha.Location = New System.Drawing.Point(320, 210)
        Me.CheckBox21ZhiDingGangBanFuPianCha.Name = "CheckBox21ZhiDingGangBanFuPianCha"
        Me.CheckBox21ZhiDingGangBanFuPianCha.Size = New System.Drawing.Size(152, 18)
        Me.CheckBox21ZhiDingGangBanFuPianCha.TabIndex = 26
        Me.CheckBox21ZhiDingGangBanFuPianCha.Text = "指定钢板负偏差为零"
        Me.CheckBox21ZhiDingGangBanFuPianCha.UseVisualStyleBackColor = True
        '
        'TextBox21HanJieJieTouXiShu
        '
        Me.TextBox21HanJieJieTouXiShu.Location = New System.Drawing.Point(152, 207)
        Me.TextBox21HanJieJieTouXiShu.Name = "TextBox21HanJieJieTouXiShu"
        Me.TextBox21HanJieJieTouXiShu.Size = New System.Drawing.Size(121, 23)
        Me.TextBox21HanJieJieTouXiShu.TabIndex = 25
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(19, 211)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(133, 14)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "纵向焊接接头系数："
        '
        'TextBox21ChangWuQuFu
        '
        Me.TextBox21ChangWuQuFu.Location = New System.Drawing.Point(482, 160)
        Me.TextBox21ChangWuQuFu.Name = "TextBox21ChangWuQuFu"
        Me.TextBox21ChangWuQuFu.Size = New System.Drawing.Size(123, 23)
        Me.TextBox21ChangWuQuFu.TabIndex = 23
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(331, 168)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(154, 14)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "常温下屈服点（MPa）："
        '
        'TextBox21ChangWuXuYongYingLi
        '
        Me.TextBox21ChangWuXuYongYingLi.Location = New System.Drawing.Point(483, 114)
        Me.TextBox21ChangWuXuYongYingLi.Name = "TextBox21ChangWuXuYongYingLi"
        Me.TextBox21ChangWuXuYongYingLi.Size = New System.Drawing.Size(123, 23)
        Me.TextBox21ChangWuXuYongYingLi.TabIndex = 21
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(317, 123)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(168, 14)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "常温下许用应力（MPa）："
        '
        'TextBox21SheJiWenDuXuYongYingLi
        '
        Me.TextBox21SheJiWenDuXuYongYingLi.Location = New System.Drawing.Point(483, 73)
        Me.TextBox21SheJiWenDuXuYongYingLi.Name = "TextBox21SheJiWenDuXuYongYingLi"
        Me.TextBox21SheJiWenDuXuYongYingLi.Size = New System.Drawing.Size(123, 23)
        Me.TextBox21SheJiWenDuXuYongYingLi.TabIndex = 19
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(275, 82)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(210, 14)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "设计温度下的许用应力（MPa）："
        '
        'TextBox21TongTiMingYiHouDu
        '
        Me.TextBox21TongTiMingYiHouDu.Location = New System.Drawing.Point(152, 164)
        Me.TextBox21TongTiMingYiHouDu.Name = "TextBox21TongTiMingYiHouDu"
        Me.TextBox21TongTiMingYiHouDu.Size = New System.Drawing.Size(121, 23)
        Me.TextBox21TongTiMingYiHouDu.TabIndex = 15
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(5, 168)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(147, 14)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "筒体名义厚度（mm）："
        '
        'TextBox21FuShiYuLiang
        '
        Me.TextBox21FuShiYuLiang.Location = New System.Drawing.Point(152, 119)
        Me.TextBox21FuShiYuLiang.Name = "TextBox21FuShiYuLiang"
        Me.TextBox21FuShiYuLiang.Size = New System.Drawing.Size(121, 23)
        Me.TextBox21FuShiYuLiang.TabIndex = 13
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(33, 122)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(119, 14)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "腐蚀裕量（mm）："
        '
        'TextBox21TongTiChangDu
        '
        Me.TextBox21TongTiChangDu.Location = New System.Drawing.Point(152, 78)
        Me.TextBox21TongTiChangDu.Name = "TextBox21TongTiChangDu"
        Me.TextBox21TongTiChangDu.Size = New System.Drawing.Size(121, 23)
        Me.TextBox21TongTiChangDu.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(33, 83)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(119, 14)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "筒体长度（mm）："
        '
        'TextBox21YeZhuJingYaLi
        '
        Me.TextBox21YeZhuJingYaLi.Location = New System.Drawing.Point(152, 35)
        Me.TextBox21YeZhuJingYaLi.Name = "TextBox21YeZhuJingYaLi"
        Me.TextBox21YeZhuJingYaLi.Size = New System.Drawing.Size(121, 23)
        Me.TextBox21YeZhuJingYaLi.TabIndex = 9
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 39)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(140, 14)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "液柱静压力（MPa）："
        '
        'TabPage22WaiYaTongTiSheJiCanShu
        '
        Me.TabPage22WaiYaTongTiSheJiCanShu.Controls.Add(Me.GroupBox4)
        Me.TabPage22WaiYaTongTiSheJiCanShu.Location = New System.Drawing.Point(4, 23)
        Me.TabPage22WaiYaTongTiSheJiCanShu.Name = "TabPage22WaiYaTongTiSheJiCanShu"
        Me.TabPage22WaiYaTongTiSheJiCanShu.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage22WaiYaTongTiSheJiCanShu.Size = New System.Drawing.Size(677, 506)
        Me.TabPage22WaiYaTongTiSheJiCanShu.TabIndex = 1
        Me.TabPage22WaiYaTongTiSheJiCanShu.Text = "外压圆筒设计参数"
        Me.TabPage22WaiYaTongTiSheJiCanShu.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(42, 21)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(337, 249)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "外压圆筒设计参数"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.TabControlShangFengTou)
        Me.TabPage5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TabPage5.Location = New System.Drawing.Point(4, 23)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(691, 539)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "上封头数据"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TabControlShangFengTou
        '
        Me.TabControlShangFengTou.Controls.Add(Me.TabPage31FengTouShuJun)
        Me.TabControlShangFengTou.Controls.Add(Me.TabPage4)
        Me.TabControlShangFengTou.Controls.Add(Me.TabPage6)
        Me.TabControlShangFengTou.Controls.Add(Me.TabPage7)
        Me.TabControlShangFengTou.Controls.Add(Me.TabPage8)
        Me.TabControlShangFengTou.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlShangFengTou.Location = New System.Drawing.Point(3, 3)
        Me.TabControlShangFengTou.Name = "TabControlShangFengTou"
        Me.TabControlShangFengTou.SelectedIndex = 0
        Me.TabControlShangFengTou.Size = New System.Drawing.Size(685, 533)
        Me.TabControlShangFengTou.TabIndex = 38
        '
        'TabPage31FengTouShuJun
        '
        Me.TabPage31FengTouShuJun.Controls.Add(Me.TextBox22)
        Me.TabPage31FengTouShuJun.Controls.Add(Me.Label22)
        Me.TabPage31FengTouShuJun.Controls.Add(Me.TextBox18)
        Me.TabPage31FengTouShuJun.Controls.Add(Me.Label18)
        Me.TabPage31FengTouShuJun.Controls.Add(Me.TextBox19)
        Me.TabPage31FengTouShuJun.Controls.Add(Me.Label19)
        Me.TabPage31FengTouShuJun.Controls.Add(Me.TextBox20)
        Me.TabPage31FengTouShuJun.Controls.Add(Me.Label20)
        Me.TabPage31FengTouShuJun.Controls.Add(Me.TextBox21)
        Me.TabPage31FengTouShuJun.Controls.Add(Me.Label21)
        Me.TabPage31FengTouShuJun.Controls.Add(Me.ComboBox1)
        Me.TabPage31FengTouShuJun.Controls.Add(Me.CheckBox2)
        Me.TabPage31FengTouShuJun.Controls.Add(Me.GroupBox6)
        Me.TabPage31FengTouShuJun.Controls.Add(Me.GroupBox5)
        Me.TabPage31FengTouShuJun.Controls.Add(Me.TextBox14)
        Me.TabPage31FengTouShuJun.Controls.Add(Me.Label14)
        Me.TabPage31FengTouShuJun.Controls.Add(Me.TextBox15)
        Me.TabPage31FengTouShuJun.Controls.Add(Me.Label15)
        Me.TabPage31FengTouShuJun.Controls.Add(Me.TextBox16)
        Me.TabPage31FengTouShuJun.Controls.Add(Me.Label16)
        Me.TabPage31FengTouShuJun.Controls.Add(Me.TextBox17)
        Me.TabPage31FengTouShuJun.Controls.Add(Me.Label17)
        Me.TabPage31FengTouShuJun.Location = New System.Drawing.Point(4, 23)
        Me.TabPage31FengTouShuJun.Name = "TabPage31FengTouShuJun"
        Me.TabPage31FengTouShuJun.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage31FengTouShuJun.Size = New System.Drawing.Size(677, 506)
        Me.TabPage31FengTouShuJun.TabIndex = 0
        Me.TabPage31FengTouShuJun.Text = "封头数据"
        Me.TabPage31FengTouShuJun.UseVisualStyleBackColor = True
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(425, 378)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(121, 23)
        Me.TextBox22.TabIndex = 59
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(302, 386)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(126, 14)
        Me.Label22.TabIndex = 58
        Me.Label22.Text = "设计压力（MPa）："
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(425, 339)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(121, 23)
        Me.TextBox18.TabIndex = 57
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(302, 347)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(126, 14)
        Me.Label18.TabIndex = 56
        Me.Label18.Text = "设计压力（MPa）："
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(425, 294)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(121, 23)
        Me.TextBox19.TabIndex = 55
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(302, 302)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(126, 14)
        Me.Label19.TabIndex = 54
        Me.Label19.Text = "设计压力（MPa）："
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(425, 253)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(121, 23)
        Me.TextBox20.TabIndex = 53
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(302, 261)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(126, 14)
        Me.Label20.TabIndex = 52
        Me.Label20.Text = "设计压力（MPa）："
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(425, 210)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(121, 23)
        Me.TextBox21.TabIndex = 51
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(302, 218)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(126, 14)
        Me.Label21.TabIndex = 50
        Me.Label21.Text = "设计压力（MPa）："
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(305, 137)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(108, 22)
        Me.ComboBox1.TabIndex = 49
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(307, 103)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(89, 18)
        Me.CheckBox2.TabIndex = 48
        Me.CheckBox2.Text = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.RadioButton3)
        Me.GroupBox6.Controls.Add(Me.RadioButton4)
        Me.GroupBox6.Location = New System.Drawing.Point(307, 19)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(241, 65)
        Me.GroupBox6.TabIndex = 47
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "材料类型"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(131, 31)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(81, 18)
        Me.RadioButton3.TabIndex = 1
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "气压试验"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(25, 31)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(81, 18)
        Me.RadioButton4.TabIndex = 0
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "液压试验"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RadioButton13)
        Me.GroupBox5.Controls.Add(Me.RadioButton14)
        Me.GroupBox5.Controls.Add(Me.RadioButton11)
        Me.GroupBox5.Controls.Add(Me.RadioButton12)
        Me.GroupBox5.Controls.Add(Me.RadioButton9)
        Me.GroupBox5.Controls.Add(Me.RadioButton10)
        Me.GroupBox5.Controls.Add(Me.RadioButton7)
        Me.GroupBox5.Controls.Add(Me.RadioButton8)
        Me.GroupBox5.Controls.Add(Me.RadioButton6)
        Me.GroupBox5.Controls.Add(Me.RadioButton5)
        Me.GroupBox5.Location = New System.Drawing.Point(9, 199)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(261, 202)
        Me.GroupBox5.TabIndex = 46
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "封头类型"
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Location = New System.Drawing.Point(103, 168)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(151, 18)
        Me.RadioButton13.TabIndex = 9
        Me.RadioButton13.TabStop = True
        Me.RadioButton13.Text = "两端有折边锥形封头"
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Location = New System.Drawing.Point(6, 168)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(95, 18)
        Me.RadioButton14.TabIndex = 8
        Me.RadioButton14.TabStop = True
        Me.RadioButton14.Text = "半球形封头"
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Location = New System.Drawing.Point(103, 135)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(151, 18)
        Me.RadioButton11.TabIndex = 7
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.Text = "两端有折边锥形封头"
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Location = New System.Drawing.Point(6, 135)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(95, 18)
        Me.RadioButton12.TabIndex = 6
        Me.RadioButton12.TabStop = True
        Me.RadioButton12.Text = "半球形封头"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Location = New System.Drawing.Point(103, 65)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(151, 18)
        Me.RadioButton9.TabIndex = 5
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.Text = "两端有折边锥形封头"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Location = New System.Drawing.Point(6, 65)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(95, 18)
        Me.RadioButton10.TabIndex = 4
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.Text = "半球形封头"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(103, 98)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(151, 18)
        Me.RadioButton7.TabIndex = 3
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "两端有折边锥形封头"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(6, 98)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(95, 18)
        Me.RadioButton8.TabIndex = 2
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.Text = "半球形封头"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(107, 31)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(151, 18)
        Me.RadioButton6.TabIndex = 1
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "两端有折边锥形封头"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(6, 31)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(95, 18)
        Me.RadioButton5.TabIndex = 0
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "半球形封头"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(129, 148)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(121, 23)
        Me.TextBox14.TabIndex = 45
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 156)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(126, 14)
        Me.Label14.TabIndex = 44
        Me.Label14.Text = "设计压力（MPa）："
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(129, 103)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(121, 23)
        Me.TextBox15.TabIndex = 43
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 111)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(126, 14)
        Me.Label15.TabIndex = 42
        Me.Label15.Text = "设计压力（MPa）："
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(129, 62)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(121, 23)
        Me.TextBox16.TabIndex = 41
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 70)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(126, 14)
        Me.Label16.TabIndex = 40
        Me.Label16.Text = "设计压力（MPa）："
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(129, 19)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(121, 23)
        Me.TextBox17.TabIndex = 39
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 27)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(126, 14)
        Me.Label17.TabIndex = 38
        Me.Label17.Text = "设计压力（MPa）："
        '
        'TabPage4
        '
        Me.TabPage4.Location = New System.Drawing.Point(4, 23)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(677, 506)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "平盖类型"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Location = New System.Drawing.Point(4, 23)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(677, 506)
        Me.TabPage6.TabIndex = 2
        Me.TabPage6.Text = "筒体数据"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Location = New System.Drawing.Point(4, 23)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(677, 506)
        Me.TabPage7.TabIndex = 3
        Me.TabPage7.Text = "螺栓及垫片结构参数"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Location = New System.Drawing.Point(4, 23)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(677, 506)
        Me.TabPage8.TabIndex = 4
        Me.TabPage8.Text = "大开孔平盖接管数据"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'TabPage17
        '
        Me.TabPage17.Controls.Add(Me.TabControl6)
        Me.TabPage17.Location = New System.Drawing.Point(4, 23)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage17.Size = New System.Drawing.Size(691, 539)
        Me.TabPage17.TabIndex = 3
        Me.TabPage17.Text = "下封头数据"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'TabControl6
        '
        Me.TabControl6.Controls.Add(Me.TabPage31)
        Me.TabControl6.Controls.Add(Me.TabPage32)
        Me.TabControl6.Controls.Add(Me.TabPage33)
        Me.TabControl6.Controls.Add(Me.TabPage34)
        Me.TabControl6.Controls.Add(Me.TabPage35)
        Me.TabControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl6.Location = New System.Drawing.Point(3, 3)
        Me.TabControl6.Name = "TabControl6"
        Me.TabControl6.SelectedIndex = 0
        Me.TabControl6.Size = New System.Drawing.Size(685, 533)
        Me.TabControl6.TabIndex = 39
        '
        'TabPage31
        '
        Me.TabPage31.Controls.Add(Me.TextBox45)
        Me.TabPage31.Controls.Add(Me.Label45)
        Me.TabPage31.Controls.Add(Me.TextBox46)
        Me.TabPage31.Controls.Add(Me.Label46)
        Me.TabPage31.Controls.Add(Me.TextBox47)
        Me.TabPage31.Controls.Add(Me.Label47)
        Me.TabPage31.Controls.Add(Me.TextBox48)
        Me.TabPage31.Controls.Add(Me.Label48)
        Me.TabPage31.Controls.Add(Me.TextBox49)
        Me.TabPage31.Controls.Add(Me.Label49)
        Me.TabPage31.Controls.Add(Me.ComboBox3)
        Me.TabPage31.Controls.Add(Me.CheckBox5)
        Me.TabPage31.Controls.Add(Me.GroupBox13)
        Me.TabPage31.Controls.Add(Me.GroupBox14)
        Me.TabPage31.Controls.Add(Me.TextBox50)
        Me.TabPage31.Controls.Add(Me.Label50)
        Me.TabPage31.Controls.Add(Me.TextBox51)
        Me.TabPage31.Controls.Add(Me.Label51)
        Me.TabPage31.Controls.Add(Me.TextBox52)
        Me.TabPage31.Controls.Add(Me.Label52)
        Me.TabPage31.Controls.Add(Me.TextBox53)
        Me.TabPage31.Controls.Add(Me.Label53)
        Me.TabPage31.Location = New System.Drawing.Point(4, 23)
        Me.TabPage31.Name = "TabPage31"
        Me.TabPage31.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage31.Size = New System.Drawing.Size(677, 506)
        Me.TabPage31.TabIndex = 0
        Me.TabPage31.Text = "封头数据"
        Me.TabPage31.UseVisualStyleBackColor = True
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(425, 378)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(121, 23)
        Me.TextBox45.TabIndex = 59
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(302, 386)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(126, 14)
        Me.Label45.TabIndex = 58
        Me.Label45.Text = "设计压力（MPa）："
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(425, 339)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(121, 23)
        Me.TextBox46.TabIndex = 57
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(302, 347)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(126, 14)
        Me.Label46.TabIndex = 56
        Me.Label46.Text = "设计压力（MPa）："
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(425, 294)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(121, 23)
        Me.TextBox47.TabIndex = 55
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(302, 302)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(126, 14)
        Me.Label47.TabIndex = 54
        Me.Label47.Text = "设计压力（MPa）："
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(425, 253)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(121, 23)
        Me.TextBox48.TabIndex = 53
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(302, 261)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(126, 14)
        Me.Label48.TabIndex = 52
        Me.Label48.Text = "设计压力（MPa）："
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(425, 210)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(121, 23)
        Me.TextBox49.TabIndex = 51
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(302, 218)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(126, 14)
        Me.Label49.TabIndex = 50
        Me.Label49.Text = "设计压力（MPa）："
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(305, 137)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(108, 22)
        Me.ComboBox3.TabIndex = 49
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(307, 103)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(89, 18)
        Me.CheckBox5.TabIndex = 48
        Me.CheckBox5.Text = "CheckBox5"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.RadioButton29)
        Me.GroupBox13.Controls.Add(Me.RadioButton30)
        Me.GroupBox13.Location = New System.Drawing.Point(307, 19)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(241, 65)
        Me.GroupBox13.TabIndex = 47
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "材料类型"
        '
        'RadioButton29
        '
        Me.RadioButton29.AutoSize = True
        Me.RadioButton29.Location = New System.Drawing.Point(131, 31)
        Me.RadioButton29.Name = "RadioButton29"
        Me.RadioButton29.Size = New System.Drawing.Size(81, 18)
        Me.RadioButton29.TabIndex = 1
        Me.RadioButton29.TabStop = True
        Me.RadioButton29.Text = "气压试验"
        Me.RadioButton29.UseVisualStyleBackColor = True
        '
        'RadioButton30
        '
        Me.RadioButton30.AutoSize = True
        Me.RadioButton30.Location = New System.Drawing.Point(25, 31)
        Me.RadioButton30.Name = "RadioButton30"
        Me.RadioButton30.Size = New System.Drawing.Size(81, 18)
        Me.RadioButton30.TabIndex = 0
        Me.RadioButton30.TabStop = True
        Me.RadioButton30.Text = "液压试验"
        Me.RadioButton30.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.RadioButton31)
        Me.GroupBox14.Controls.Add(Me.RadioButton32)
        Me.GroupBox14.Controls.Add(Me.RadioButton33)
        Me.GroupBox14.Controls.Add(Me.RadioButton34)
        Me.GroupBox14.Controls.Add(Me.RadioButton35)
        Me.GroupBox14.Controls.Add(Me.RadioButton36)
        Me.GroupBox14.Controls.Add(Me.RadioButton37)
        Me.GroupBox14.Controls.Add(Me.RadioButton38)
        Me.GroupBox14.Controls.Add(Me.RadioButton39)
        Me.GroupBox14.Controls.Add(Me.RadioButton40)
        Me.GroupBox14.Location = New System.Drawing.Point(9, 199)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(261, 202)
        Me.GroupBox14.TabIndex = 46
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "封头类型"
        '
        'RadioButton31
        '
        Me.RadioButton31.AutoSize = True
        Me.RadioButton31.Location = New System.Drawing.Point(103, 168)
        Me.RadioButton31.Name = "RadioButton31"
        Me.RadioButton31.Size = New System.Drawing.Size(151, 18)
        Me.RadioButton31.TabIndex = 9
        Me.RadioButton31.TabStop = True
        Me.RadioButton31.Text = "两端有折边锥形封头"
        Me.RadioButton31.UseVisualStyleBackColor = True
        '
        'RadioButton32
        '
        Me.RadioButton32.AutoSize = True
        Me.RadioButton32.Location = New System.Drawing.Point(6, 168)
        Me.RadioButton32.Name = "RadioButton32"
        Me.RadioButton32.Size = New System.Drawing.Size(95, 18)
        Me.RadioButton32.TabIndex = 8
        Me.RadioButton32.TabStop = True
        Me.RadioButton32.Text = "半球形封头"
        Me.RadioButton32.UseVisualStyleBackColor = True
        '
        'RadioButton33
        '
        Me.RadioButton33.AutoSize = True
        Me.RadioButton33.Location = New System.Drawing.Point(103, 135)
        Me.RadioButton33.Name = "RadioButton33"
        Me.RadioButton33.Size = New System.Drawing.Size(151, 18)
        Me.RadioButton33.TabIndex = 7
        Me.RadioButton33.TabStop = True
        Me.RadioButton33.Text = "两端有折边锥形封头"
        Me.RadioButton33.UseVisualStyleBackColor = True
        '
        'RadioButton34
        '
        Me.RadioButton34.AutoSize = True
        Me.RadioButton34.Location = New System.Drawing.Point(6, 135)
        Me.RadioButton34.Name = "RadioButton34"
        Me.RadioButton34.Size = New System.Drawing.Size(95, 18)
        Me.RadioButton34.TabIndex = 6
        Me.RadioButton34.TabStop = True
        Me.RadioButton34.Text = "半球形封头"
        Me.RadioButton34.UseVisualStyleBackColor = True
        '
        'RadioButton35
        '
        Me.RadioButton35.AutoSize = True
        Me.RadioButton35.Location = New System.Drawing.Point(103, 65)
        Me.RadioButton35.Name = "RadioButton35"
        Me.RadioButton35.Size = New System.Drawing.Size(151, 18)
        Me.RadioButton35.TabIndex = 5
        Me.RadioButton35.TabStop = True
        Me.RadioButton35.Text = "两端有折边锥形封头"
        Me.RadioButton35.UseVisualStyleBackColor = True
        '
        'RadioButton36
        '
        Me.RadioButton36.AutoSize = True
        Me.RadioButton36.Location = New System.Drawing.Point(6, 65)
        Me.RadioButton36.Name = "RadioButton36"
        Me.RadioButton36.Size = New System.Drawing.Size(95, 18)
        Me.RadioButton36.TabIndex = 4
        Me.RadioButton36.TabStop = True
        Me.RadioButton36.Text = "半球形封头"
        Me.RadioButton36.UseVisualStyleBackColor = True
        '
        'RadioButton37
        '
        Me.RadioButton37.AutoSize = True
        Me.RadioButton37.Location = New System.Drawing.Point(103, 98)
        Me.RadioButton37.Name = "RadioButton37"
        Me.RadioButton37.Size = New System.Drawing.Size(151, 18)
        Me.RadioButton37.TabIndex = 3
        Me.RadioButton37.TabStop = True
        Me.RadioButton37.Text = "两端有折边锥形封头"
        Me.RadioButton37.UseVisualStyleBackColor = True
        '
        'RadioButton38
        '
        Me.RadioButton38.AutoSize = True
        Me.RadioButton38.Location = New System.Drawing.Point(6, 98)
        Me.RadioButton38.Name = "RadioButton38"
        Me.RadioButton38.Size = New System.Drawing.Size(95, 18)
        Me.RadioButton38.TabIndex = 2
        Me.RadioButton38.TabStop = True
        Me.RadioButton38.Text = "半球形封头"
        Me.RadioButton38.UseVisualStyleBackColor = True
        '
        'RadioButton39
        '
        Me.RadioButton39.AutoSize = True
        Me.RadioButton39.Location = New System.Drawing.Point(107, 31)
        Me.RadioButton39.Name = "RadioButton39"
        Me.RadioButton39.Size = New System.Drawing.Size(151, 18)
        Me.RadioButton39.TabIndex = 1
        Me.RadioButton39.TabStop = True
        Me.RadioButton39.Text = "两端有折边锥形封头"
        Me.RadioButton39.UseVisualStyleBackColor = True
        '
        'RadioButton40
        '
        Me.RadioButton40.AutoSize = True
        Me.RadioButton40.Location = New System.Drawing.Point(6, 31)
        Me.RadioButton40.Name = "RadioButton40"
        Me.RadioButton40.Size = New System.Drawing.Size(95, 18)
        Me.RadioButton40.TabIndex = 0
        Me.RadioButton40.TabStop = True
        Me.RadioButton40.Text = "半球形封头"
        Me.RadioButton40.UseVisualStyleBackColor = True
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(129, 148)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(121, 23)
        Me.TextBox50.TabIndex = 45
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(6, 156)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(126, 14)
        Me.Label50.TabIndex = 44
        Me.Label50.Text = "设计压力（MPa）："
        '
        'TextBox51
        '
        Me.TextBox51.Location = New System.Drawing.Point(129, 103)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(121, 23)
        Me.TextBox51.TabIndex = 43
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(6, 111)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(126, 14)
        Me.Label51.TabIndex = 42
        Me.Label51.Text = "设计压力（MPa）："
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(129, 62)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(121, 23)
        Me.TextBox52.TabIndex = 41
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(6, 70)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(126, 14)
        Me.Label52.TabIndex = 40
        Me.Label52.Text = "设计压力（MPa）："
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(129, 19)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(121, 23)
        Me.TextBox53.TabIndex = 39
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(6, 27)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(126, 14)
        Me.Label53.TabIndex = 38
        Me.Label53.Text = "设计压力（MPa）："
        '
        'TabPage32
        '
        Me.TabPage32.Location = New System.Drawing.Point(4, 23)
        Me.TabPage32.Name = "TabPage32"
        Me.TabPage32.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage32.Size = New System.Drawing.Size(677, 506)
        Me.TabPage32.TabIndex = 1
        Me.TabPage32.Text = "平盖类型"
        Me.TabPage32.UseVisualStyleBackColor = True
        '
        'TabPage33
        '
        Me.TabPage33.Location = New System.Drawing.Point(4, 23)
        Me.TabPage33.Name = "TabPage33"
        Me.TabPage33.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage33.Size = New System.Drawing.Size(677, 506)
        Me.TabPage33.TabIndex = 2
        Me.TabPage33.Text = "筒体数据"
        Me.TabPage33.UseVisualStyleBackColor = True
        '
        'TabPage34
        '
        Me.TabPage34.Location = New System.Drawing.Point(4, 23)
        Me.TabPage34.Name = "TabPage34"
        Me.TabPage34.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage34.Size = New System.Drawing.Size(677, 506)
        Me.TabPage34.TabIndex = 3
        Me.TabPage34.Text = "螺栓及垫片结构参数"
        Me.TabPage34.UseVisualStyleBackColor = True
        '
        'TabPage35
        '
        Me.TabPage35.Location = New System.Drawing.Point(4, 23)
        Me.TabPage35.Name = "TabPage35"
        Me.TabPage35.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage35.Size = New System.Drawing.Size(677, 506)
        Me.TabPage35.TabIndex = 4
        Me.TabPage35.Text = "大开孔平盖接管数据"
        Me.TabPage35.UseVisualStyleBackColor = True
        '
        'TabPage18
        '
        Me.TabPage18.Controls.Add(Me.TabControl5)
        Me.TabPage18.Location = New System.Drawing.Point(4, 23)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage18.Size = New System.Drawing.Size(691, 539)
        Me.TabPage18.TabIndex = 4
        Me.TabPage18.Text = "设备法兰数据"
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'TabControl5
        '
        Me.TabControl5.Controls.Add(Me.TabPage28)
        Me.TabControl5.Controls.Add(Me.TabPage29)
        Me.TabControl5.Controls.Add(Me.TabPage30)
        Me.TabControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl5.Location = New System.Drawing.Point(3, 3)
        Me.TabControl5.Name = "TabControl5"
        Me.TabControl5.SelectedIndex = 0
        Me.TabControl5.Size = New System.Drawing.Size(685, 533)
        Me.TabControl5.TabIndex = 0
        '
        'TabPage28
        '
        Me.TabPage28.Location = New System.Drawing.Point(4, 23)
        Me.TabPage28.Name = "TabPage28"
        Me.TabPage28.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage28.Size = New System.Drawing.Size(677, 506)
        Me.TabPage28.TabIndex = 0
        Me.TabPage28.Text = "筒体法兰数据输入"
        Me.TabPage28.UseVisualStyleBackColor = True
        '
        'TabPage29
        '
        Me.TabPage29.Location = New System.Drawing.Point(4, 23)
        Me.TabPage29.Name = "TabPage29"
        Me.TabPage29.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage29.Size = New System.Drawing.Size(677, 506)
        Me.TabPage29.TabIndex = 1
        Me.TabPage29.Text = "螺栓及垫片结构输入"
        Me.TabPage29.UseVisualStyleBackColor = True
        '
        'TabPage30
        '
        Me.TabPage30.Location = New System.Drawing.Point(4, 23)
        Me.TabPage30.Name = "TabPage30"
        Me.TabPage30.Size = New System.Drawing.Size(677, 506)
        Me.TabPage30.TabIndex = 2
        Me.TabPage30.Text = "垫片及接触面类型输入"
        Me.TabPage30.UseVisualStyleBackColor = True
        '
        'TabPage19
        '
        Me.TabPage19.Controls.Add(Me.TabControl3)
        Me.TabPage19.Location = New System.Drawing.Point(4, 23)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage19.Size = New System.Drawing.Size(691, 539)
        Me.TabPage19.TabIndex = 5
        Me.TabPage19.Text = "接管开孔补强数据"
        Me.TabPage19.UseVisualStyleBackColor = True
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage20)
        Me.TabControl3.Controls.Add(Me.TabPage21)
        Me.TabControl3.Controls.Add(Me.TabPage22)
        Me.TabControl3.Controls.Add(Me.TabPage23)
        Me.TabControl3.Controls.Add(Me.TabPage24)
        Me.TabControl3.Controls.Add(Me.TabPage25)
        Me.TabControl3.Controls.Add(Me.TabPage26)
        Me.TabControl3.Controls.Add(Me.TabPage27)
        Me.TabControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl3.Location = New System.Drawing.Point(3, 3)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(685, 533)
        Me.TabControl3.TabIndex = 0
        '
        'TabPage20
        '
        Me.TabPage20.Location = New System.Drawing.Point(4, 23)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage20.Size = New System.Drawing.Size(677, 506)
        Me.TabPage20.TabIndex = 0
        Me.TabPage20.Text = "接管符号与壳体数据"
        Me.TabPage20.UseVisualStyleBackColor = True
        '
        'TabPage21
        '
        Me.TabPage21.Location = New System.Drawing.Point(4, 23)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage21.Size = New System.Drawing.Size(677, 506)
        Me.TabPage21.TabIndex = 1
        Me.TabPage21.Text = "接管数据"
        Me.TabPage21.UseVisualStyleBackColor = True
        '
        'TabPage22
        '
        Me.TabPage22.Location = New System.Drawing.Point(4, 23)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Size = New System.Drawing.Size(677, 506)
        Me.TabPage22.TabIndex = 2
        Me.TabPage22.Text = "补强圈数据"
        Me.TabPage22.UseVisualStyleBackColor = True
        '
        'TabPage23
        '
        Me.TabPage23.Location = New System.Drawing.Point(4, 23)
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.Size = New System.Drawing.Size(677, 506)
        Me.TabPage23.TabIndex = 3
        Me.TabPage23.Text = "整锻件结构补强数据"
        Me.TabPage23.UseVisualStyleBackColor = True
        '
        'TabPage24
        '
        Me.TabPage24.Location = New System.Drawing.Point(4, 23)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Size = New System.Drawing.Size(677, 506)
        Me.TabPage24.TabIndex = 4
        Me.TabPage24.Text = "筒体上接管方位"
        Me.TabPage24.UseVisualStyleBackColor = True
        '
        'TabPage25
        '
        Me.TabPage25.Location = New System.Drawing.Point(4, 23)
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.Size = New System.Drawing.Size(677, 506)
        Me.TabPage25.TabIndex = 5
        Me.TabPage25.Text = "封头上接管位置"
        Me.TabPage25.UseVisualStyleBackColor = True
        '
        'TabPage26
        '
        Me.TabPage26.Location = New System.Drawing.Point(4, 23)
        Me.TabPage26.Name = "TabPage26"
        Me.TabPage26.Size = New System.Drawing.Size(677, 506)
        Me.TabPage26.TabIndex = 6
        Me.TabPage26.Text = "锥形封头开孔数据"
        Me.TabPage26.UseVisualStyleBackColor = True
        '
        'TabPage27
        '
        Me.TabPage27.Location = New System.Drawing.Point(4, 23)
        Me.TabPage27.Name = "TabPage27"
        Me.TabPage27.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage27.Size = New System.Drawing.Size(677, 506)
        Me.TabPage27.TabIndex = 7
        Me.TabPage27.Text = "联合补强两孔间距和倾角"
        Me.TabPage27.UseVisualStyleBackColor = True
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
        '立式容器设计
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "立式容器设计"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "立式容器设计"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TabControlMain.ResumeLayout(False)
        Me.TabPage10ZhuTiCanShu.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage20TongTiShuJu.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage21TongTiShuJu.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.TabPage22WaiYaTongTiSheJiCanShu.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabControlShangFengTou.ResumeLayout(False)
        Me.TabPage31FengTouShuJun.ResumeLayout(False)
        Me.TabPage31FengTouShuJun.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPage17.ResumeLayout(False)
        Me.TabControl6.ResumeLayout(False)
        Me.TabPage31.ResumeLayout(False)
        Me.TabPage31.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.TabPage18.ResumeLayout(False)
        Me.TabControl5.ResumeLayout(False)
        Me.TabPage19.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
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
End Class
