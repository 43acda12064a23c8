<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 几何组合计算
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(几何组合计算))
        Me.ListBoxVgongsi = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBoxa = New System.Windows.Forms.TextBox()
        Me.TextBoxd2r2 = New System.Windows.Forms.TextBox()
        Me.TextBoxh = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxb = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBoxd2r2 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxd1r1 = New System.Windows.Forms.ComboBox()
        Me.TextBoxd1r1 = New System.Windows.Forms.TextBox()
        Me.TextBoxjihejieguo = New System.Windows.Forms.TextBox()
        Me.TextBoxchengzi1 = New System.Windows.Forms.TextBox()
        Me.TextBoxchengzi2 = New System.Windows.Forms.TextBox()
        Me.TextBoxchengzi3 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxchengzijieguo = New System.Windows.Forms.TextBox()
        Me.Buttonchengzijieguo = New System.Windows.Forms.Button()
        Me.Buttonaddzheng = New System.Windows.Forms.Button()
        Me.Buttonaddfu = New System.Windows.Forms.Button()
        Me.ListBoxzheng = New System.Windows.Forms.ListBox()
        Me.ListBoxfu = New System.Windows.Forms.ListBox()
        Me.Buttonadddanxaingjieguo2 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ListBoxdanxiangjieguo = New System.Windows.Forms.ListBox()
        Me.Buttondanxiangqiuhe = New System.Windows.Forms.Button()
        Me.TextBoxdanxiangqiuhe = New System.Windows.Forms.TextBox()
        Me.TextBoxremark = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBoxchengzi6 = New System.Windows.Forms.TextBox()
        Me.TextBoxchengzi5 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Buttonadddanxaingjieguo1 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Buttondelzheng = New System.Windows.Forms.Button()
        Me.Buttondelfu = New System.Windows.Forms.Button()
        Me.Buttondeldanxiang = New System.Windows.Forms.Button()
        Me.Buttonclear = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Buttonclearzheng = New System.Windows.Forms.Button()
        Me.Buttonclearfu = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBoxqiuhe = New System.Windows.Forms.TextBox()
        Me.Buttoncleardanxiang = New System.Windows.Forms.Button()
        Me.TextBoxshowall = New System.Windows.Forms.TextBox()
        Me.PictureBox = New System.Windows.Forms.PictureBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.ComboBoxchengzi1 = New System.Windows.Forms.ComboBox()
        Me.ButtonqiuheClipboard = New System.Windows.Forms.Button()
        Me.ComboBoxchengzi2 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxchengzi3 = New System.Windows.Forms.ComboBox()
        Me.ButtonChangYongXiShuSheZhi = New System.Windows.Forms.Button()
        Me.ButtonchengzijieguoClipboard = New System.Windows.Forms.Button()
        Me.ButtondanxiangqiuheClipboard = New System.Windows.Forms.Button()
        Me.ButtonjihejieguoClipboard = New System.Windows.Forms.Button()
        Me.ComboBoxchengzi4 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxchengzi5 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxchengzi6 = New System.Windows.Forms.ComboBox()
        Me.TextBoxchengzi4 = New System.Windows.Forms.TextBox()
        CType(Me.PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ListBoxVgongsi
        '
        Me.ListBoxVgongsi.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ListBoxVgongsi.ForeColor = System.Drawing.Color.Blue
        Me.ListBoxVgongsi.FormattingEnabled = True
        Me.ListBoxVgongsi.ItemHeight = 14
        Me.ListBoxVgongsi.Items.AddRange(New Object() {"Vc长方体体积", "Vz圆柱体积", "Vk空心圆柱体积", "Vt圆台体积", "Vq球体积", "Vtq标准椭球体积", "Sj矩形面积", "Sy圆面积", "Sq球表面积", "Sz圆柱侧面积", "St圆台侧面积", "Sg球冠表面积", "St标准椭球表面积"})
        Me.ListBoxVgongsi.Location = New System.Drawing.Point(31, 46)
        Me.ListBoxVgongsi.Name = "ListBoxVgongsi"
        Me.ListBoxVgongsi.Size = New System.Drawing.Size(120, 186)
        Me.ListBoxVgongsi.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(167, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(14, 14)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "a"
        '
        'TextBoxa
        '
        Me.TextBoxa.Location = New System.Drawing.Point(229, 49)
        Me.TextBoxa.Name = "TextBoxa"
        Me.TextBoxa.Size = New System.Drawing.Size(103, 23)
        Me.TextBoxa.TabIndex = 2
        '
        'TextBoxd2r2
        '
        Me.TextBoxd2r2.Location = New System.Drawing.Point(230, 165)
        Me.TextBoxd2r2.Name = "TextBoxd2r2"
        Me.TextBoxd2r2.Size = New System.Drawing.Size(103, 23)
        Me.TextBoxd2r2.TabIndex = 5
        '
        'TextBoxh
        '
        Me.TextBoxh.Location = New System.Drawing.Point(229, 206)
        Me.TextBoxh.Name = "TextBoxh"
        Me.TextBoxh.Size = New System.Drawing.Size(103, 23)
        Me.TextBoxh.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(168, 206)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(14, 14)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "h"
        '
        'TextBoxb
        '
        Me.TextBoxb.Location = New System.Drawing.Point(229, 87)
        Me.TextBoxb.Name = "TextBoxb"
        Me.TextBoxb.Size = New System.Drawing.Size(103, 23)
        Me.TextBoxb.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(167, 84)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(14, 14)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "b"
        '
        'ComboBoxd2r2
        '
        Me.ComboBoxd2r2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBoxd2r2.FormattingEnabled = True
        Me.ComboBoxd2r2.Items.AddRange(New Object() {"d2", "r2"})
        Me.ComboBoxd2r2.Location = New System.Drawing.Point(171, 167)
        Me.ComboBoxd2r2.Name = "ComboBoxd2r2"
        Me.ComboBoxd2r2.Size = New System.Drawing.Size(37, 22)
        Me.ComboBoxd2r2.TabIndex = 10
        '
        'ComboBoxd1r1
        '
        Me.ComboBoxd1r1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBoxd1r1.FormattingEnabled = True
        Me.ComboBoxd1r1.Items.AddRange(New Object() {"d1", "r1"})
        Me.ComboBoxd1r1.Location = New System.Drawing.Point(171, 127)
        Me.ComboBoxd1r1.Name = "ComboBoxd1r1"
        Me.ComboBoxd1r1.Size = New System.Drawing.Size(37, 22)
        Me.ComboBoxd1r1.TabIndex = 12
        '
        'TextBoxd1r1
        '
        Me.TextBoxd1r1.Location = New System.Drawing.Point(230, 125)
        Me.TextBoxd1r1.Name = "TextBoxd1r1"
        Me.TextBoxd1r1.Size = New System.Drawing.Size(103, 23)
        Me.TextBoxd1r1.TabIndex = 4
        '
        'TextBoxjihejieguo
        '
        Me.TextBoxjihejieguo.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.TextBoxjihejieguo.BackColor = System.Drawing.Color.White
        Me.TextBoxjihejieguo.Location = New System.Drawing.Point(131, 245)
        Me.TextBoxjihejieguo.Name = "TextBoxjihejieguo"
        Me.TextBoxjihejieguo.Size = New System.Drawing.Size(170, 23)
        Me.TextBoxjihejieguo.TabIndex = 14
        '
        'TextBoxchengzi1
        '
        Me.TextBoxchengzi1.Location = New System.Drawing.Point(56, 281)
        Me.TextBoxchengzi1.Name = "TextBoxchengzi1"
        Me.TextBoxchengzi1.Size = New System.Drawing.Size(175, 23)
        Me.TextBoxchengzi1.TabIndex = 16
        Me.TextBoxchengzi1.Text = "1"
        '
        'TextBoxchengzi2
        '
        Me.TextBoxchengzi2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxchengzi2.Location = New System.Drawing.Point(56, 318)
        Me.TextBoxchengzi2.Name = "TextBoxchengzi2"
        Me.TextBoxchengzi2.Size = New System.Drawing.Size(175, 23)
        Me.TextBoxchengzi2.TabIndex = 18
        Me.TextBoxchengzi2.Text = "1"
        '
        'TextBoxchengzi3
        '
        Me.TextBoxchengzi3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxchengzi3.Location = New System.Drawing.Point(56, 354)
        Me.TextBoxchengzi3.Name = "TextBoxchengzi3"
        Me.TextBoxchengzi3.Size = New System.Drawing.Size(175, 23)
        Me.TextBoxchengzi3.TabIndex = 20
        Me.TextBoxchengzi3.Text = "1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.Location = New System.Drawing.Point(28, 290)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(21, 14)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "×"
        '
        'TextBoxchengzijieguo
        '
        Me.TextBoxchengzijieguo.BackColor = System.Drawing.Color.White
        Me.TextBoxchengzijieguo.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxchengzijieguo.Location = New System.Drawing.Point(122, 435)
        Me.TextBoxchengzijieguo.Name = "TextBoxchengzijieguo"
        Me.TextBoxchengzijieguo.Size = New System.Drawing.Size(176, 23)
        Me.TextBoxchengzijieguo.TabIndex = 24
        '
        'Buttonchengzijieguo
        '
        Me.Buttonchengzijieguo.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Buttonchengzijieguo.Location = New System.Drawing.Point(32, 435)
        Me.Buttonchengzijieguo.Name = "Buttonchengzijieguo"
        Me.Buttonchengzijieguo.Size = New System.Drawing.Size(84, 23)
        Me.Buttonchengzijieguo.TabIndex = 7
        Me.Buttonchengzijieguo.Text = "计算结果="
        Me.Buttonchengzijieguo.UseVisualStyleBackColor = True
        '
        'Buttonaddzheng
        '
        Me.Buttonaddzheng.AutoSize = True
        Me.Buttonaddzheng.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Buttonaddzheng.Location = New System.Drawing.Point(190, 471)
        Me.Buttonaddzheng.Name = "Buttonaddzheng"
        Me.Buttonaddzheng.Size = New System.Drawing.Size(142, 24)
        Me.Buttonaddzheng.TabIndex = 25
        Me.Buttonaddzheng.Text = "取正（+）添加 >>"
        Me.Buttonaddzheng.UseVisualStyleBackColor = True
        '
        'Buttonaddfu
        '
        Me.Buttonaddfu.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Buttonaddfu.Location = New System.Drawing.Point(191, 505)
        Me.Buttonaddfu.Name = "Buttonaddfu"
        Me.Buttonaddfu.Size = New System.Drawing.Size(142, 21)
        Me.Buttonaddfu.TabIndex = 26
        Me.Buttonaddfu.Text = "取负（-）添加 >>"
        Me.Buttonaddfu.UseVisualStyleBackColor = True
        '
        'ListBoxzheng
        '
        Me.ListBoxzheng.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ListBoxzheng.FormattingEnabled = True
        Me.ListBoxzheng.ItemHeight = 14
        Me.ListBoxzheng.Location = New System.Drawing.Point(369, 51)
        Me.ListBoxzheng.Name = "ListBoxzheng"
        Me.ListBoxzheng.ScrollAlwaysVisible = True
        Me.ListBoxzheng.Size = New System.Drawing.Size(245, 144)
        Me.ListBoxzheng.TabIndex = 27
        '
        'ListBoxfu
        '
        Me.ListBoxfu.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ListBoxfu.FormattingEnabled = True
        Me.ListBoxfu.ItemHeight = 14
        Me.ListBoxfu.Location = New System.Drawing.Point(370, 267)
        Me.ListBoxfu.Name = "ListBoxfu"
        Me.ListBoxfu.ScrollAlwaysVisible = True
        Me.ListBoxfu.Size = New System.Drawing.Size(245, 102)
        Me.ListBoxfu.TabIndex = 28
        '
        'Buttonadddanxaingjieguo2
        '
        Me.Buttonadddanxaingjieguo2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Buttonadddanxaingjieguo2.Location = New System.Drawing.Point(492, 576)
        Me.Buttonadddanxaingjieguo2.Name = "Buttonadddanxaingjieguo2"
        Me.Buttonadddanxaingjieguo2.Size = New System.Drawing.Size(122, 24)
        Me.Buttonadddanxaingjieguo2.TabIndex = 29
        Me.Buttonadddanxaingjieguo2.Text = "乘系数后添加 >>"
        Me.Buttonadddanxaingjieguo2.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(366, 25)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(91, 14)
        Me.Label7.TabIndex = 30
        Me.Label7.Text = """正""计算结果"
        '
        'ListBoxdanxiangjieguo
        '
        Me.ListBoxdanxiangjieguo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ListBoxdanxiangjieguo.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ListBoxdanxiangjieguo.FormattingEnabled = True
        Me.ListBoxdanxiangjieguo.ItemHeight = 14
        Me.ListBoxdanxiangjieguo.Location = New System.Drawing.Point(655, 46)
        Me.ListBoxdanxiangjieguo.Name = "ListBoxdanxiangjieguo"
        Me.ListBoxdanxiangjieguo.Size = New System.Drawing.Size(210, 480)
        Me.ListBoxdanxiangjieguo.TabIndex = 32
        '
        'Buttondanxiangqiuhe
        '
        Me.Buttondanxiangqiuhe.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Buttondanxiangqiuhe.Location = New System.Drawing.Point(654, 576)
        Me.Buttondanxiangqiuhe.Name = "Buttondanxiangqiuhe"
        Me.Buttondanxiangqiuhe.Size = New System.Drawing.Size(50, 23)
        Me.Buttondanxiangqiuhe.TabIndex = 33
        Me.Buttondanxiangqiuhe.Text = "求和="
        Me.Buttondanxiangqiuhe.UseVisualStyleBackColor = True
        '
        'TextBoxdanxiangqiuhe
        '
        Me.TextBoxdanxiangqiuhe.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.FileSystem
        Me.TextBoxdanxiangqiuhe.BackColor = System.Drawing.Color.White
        Me.TextBoxdanxiangqiuhe.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxdanxiangqiuhe.Location = New System.Drawing.Point(710, 576)
        Me.TextBoxdanxiangqiuhe.Name = "TextBoxdanxiangqiuhe"
        Me.TextBoxdanxiangqiuhe.ReadOnly = True
        Me.TextBoxdanxiangqiuhe.Size = New System.Drawing.Size(124, 23)
        Me.TextBoxdanxiangqiuhe.TabIndex = 34
        '
        'TextBoxremark
        '
        Me.TextBoxremark.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.TextBoxremark.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxremark.Location = New System.Drawing.Point(439, 460)
        Me.TextBoxremark.Name = "TextBoxremark"
        Me.TextBoxremark.Size = New System.Drawing.Size(175, 23)
        Me.TextBoxremark.TabIndex = 35
        Me.TextBoxremark.Text = "质量"
        Me.TextBoxremark.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(370, 469)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(63, 14)
        Me.Label9.TabIndex = 36
        Me.Label9.Text = "填写说明"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label10.Location = New System.Drawing.Point(365, 547)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(21, 14)
        Me.Label10.TabIndex = 40
        Me.Label10.Text = "×"
        '
        'TextBoxchengzi6
        '
        Me.TextBoxchengzi6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxchengzi6.Location = New System.Drawing.Point(396, 540)
        Me.TextBoxchengzi6.Name = "TextBoxchengzi6"
        Me.TextBoxchengzi6.Size = New System.Drawing.Size(119, 23)
        Me.TextBoxchengzi6.TabIndex = 39
        Me.TextBoxchengzi6.Text = "1"
        '
        'TextBoxchengzi5
        '
        Me.TextBoxchengzi5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxchengzi5.Location = New System.Drawing.Point(396, 503)
        Me.TextBoxchengzi5.Name = "TextBoxchengzi5"
        Me.TextBoxchengzi5.Size = New System.Drawing.Size(119, 23)
        Me.TextBoxchengzi5.TabIndex = 38
        Me.TextBoxchengzi5.Text = "1"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label11.Location = New System.Drawing.Point(365, 511)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(21, 14)
        Me.Label11.TabIndex = 37
        Me.Label11.Text = "×"
        '
        'Buttonadddanxaingjieguo1
        '
        Me.Buttonadddanxaingjieguo1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Buttonadddanxaingjieguo1.Location = New System.Drawing.Point(191, 536)
        Me.Buttonadddanxaingjieguo1.Name = "Buttonadddanxaingjieguo1"
        Me.Buttonadddanxaingjieguo1.Size = New System.Drawing.Size(142, 25)
        Me.Buttonadddanxaingjieguo1.TabIndex = 41
        Me.Buttonadddanxaingjieguo1.Text = "直接添加到单项结果框 >>"
        Me.Buttonadddanxaingjieguo1.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Blue
        Me.Label12.Location = New System.Drawing.Point(28, 20)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(77, 14)
        Me.Label12.TabIndex = 42
        Me.Label12.Text = "选择计算项"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Blue
        Me.Label13.Location = New System.Drawing.Point(168, 20)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(63, 14)
        Me.Label13.TabIndex = 43
        Me.Label13.Text = "参数输入"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Blue
        Me.Label14.Location = New System.Drawing.Point(653, 20)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(91, 14)
        Me.Label14.TabIndex = 44
        Me.Label14.Text = "单项计算结果"
        '
        'Buttondelzheng
        '
        Me.Buttondelzheng.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Buttondelzheng.Location = New System.Drawing.Point(369, 205)
        Me.Buttondelzheng.Name = "Buttondelzheng"
        Me.Buttondelzheng.Size = New System.Drawing.Size(93, 23)
        Me.Buttondelzheng.TabIndex = 46
        Me.Buttondelzheng.Text = "删除""正"""
        Me.Buttondelzheng.UseVisualStyleBackColor = True
        '
        'Buttondelfu
        '
        Me.Buttondelfu.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Buttondelfu.Location = New System.Drawing.Point(369, 378)
        Me.Buttondelfu.Name = "Buttondelfu"
        Me.Buttondelfu.Size = New System.Drawing.Size(93, 23)
        Me.Buttondelfu.TabIndex = 47
        Me.Buttondelfu.Text = "删除""负"""
        Me.Buttondelfu.UseVisualStyleBackColor = True
        '
        'Buttondeldanxiang
        '
        Me.Buttondeldanxiang.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Buttondeldanxiang.Location = New System.Drawing.Point(656, 541)
        Me.Buttondeldanxiang.Name = "Buttondeldanxiang"
        Me.Buttondeldanxiang.Size = New System.Drawing.Size(93, 23)
        Me.Buttondeldanxiang.TabIndex = 48
        Me.Buttondeldanxiang.Text = "删除"
        Me.Buttondeldanxiang.UseVisualStyleBackColor = True
        '
        'Buttonclear
        '
        Me.Buttonclear.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Buttonclear.ForeColor = System.Drawing.Color.Red
        Me.Buttonclear.Location = New System.Drawing.Point(772, 16)
        Me.Buttonclear.Name = "Buttonclear"
        Me.Buttonclear.Size = New System.Drawing.Size(94, 23)
        Me.Buttonclear.TabIndex = 49
        Me.Buttonclear.Text = "清空所有"
        Me.Buttonclear.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Blue
        Me.Label15.Location = New System.Drawing.Point(53, 248)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(70, 14)
        Me.Label15.TabIndex = 50
        Me.Label15.Text = "几何结果="
        '
        'Buttonclearzheng
        '
        Me.Buttonclearzheng.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Buttonclearzheng.ForeColor = System.Drawing.Color.Red
        Me.Buttonclearzheng.Location = New System.Drawing.Point(521, 206)
        Me.Buttonclearzheng.Name = "Buttonclearzheng"
        Me.Buttonclearzheng.Size = New System.Drawing.Size(93, 23)
        Me.Buttonclearzheng.TabIndex = 51
        Me.Buttonclearzheng.Text = "清空""正"""
        Me.Buttonclearzheng.UseVisualStyleBackColor = True
        '
        'Buttonclearfu
        '
        Me.Buttonclearfu.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Buttonclearfu.ForeColor = System.Drawing.Color.Red
        Me.Buttonclearfu.Location = New System.Drawing.Point(521, 378)
        Me.Buttonclearfu.Name = "Buttonclearfu"
        Me.Buttonclearfu.Size = New System.Drawing.Size(93, 23)
        Me.Buttonclearfu.TabIndex = 52
        Me.Buttonclearfu.Text = "清空""负"""
        Me.Buttonclearfu.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Blue
        Me.Label16.Location = New System.Drawing.Point(370, 430)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(63, 14)
        Me.Label16.TabIndex = 54
        Me.Label16.Text = "求和结果"
        '
        'TextBoxqiuhe
        '
        Me.TextBoxqiuhe.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.TextBoxqiuhe.BackColor = System.Drawing.Color.White
        Me.TextBoxqiuhe.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBoxqiuhe.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxqiuhe.Location = New System.Drawing.Point(439, 421)
        Me.TextBoxqiuhe.Name = "TextBoxqiuhe"
        Me.TextBoxqiuhe.Size = New System.Drawing.Size(144, 23)
        Me.TextBoxqiuhe.TabIndex = 53
        '
        'Buttoncleardanxiang
        '
        Me.Buttoncleardanxiang.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Buttoncleardanxiang.ForeColor = System.Drawing.Color.Red
        Me.Buttoncleardanxiang.Location = New System.Drawing.Point(772, 541)
        Me.Buttoncleardanxiang.Name = "Buttoncleardanxiang"
        Me.Buttoncleardanxiang.Size = New System.Drawing.Size(93, 23)
        Me.Buttoncleardanxiang.TabIndex = 55
        Me.Buttoncleardanxiang.Text = "清空"
        Me.Buttoncleardanxiang.UseVisualStyleBackColor = True
        '
        'TextBoxshowall
        '
        Me.TextBoxshowall.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxshowall.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.TextBoxshowall.Location = New System.Drawing.Point(10, 616)
        Me.TextBoxshowall.Name = "TextBoxshowall"
        Me.TextBoxshowall.Size = New System.Drawing.Size(855, 23)
        Me.TextBoxshowall.TabIndex = 56
        Me.TextBoxshowall.Text = "本窗口各数据无单位，用户需自行考虑单位间的换算系数，常用换算系数可自行设定。"
        '
        'PictureBox
        '
        Me.PictureBox.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox.Location = New System.Drawing.Point(10, 471)
        Me.PictureBox.Name = "PictureBox"
        Me.PictureBox.Size = New System.Drawing.Size(171, 139)
        Me.PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox.TabIndex = 45
        Me.PictureBox.TabStop = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Blue
        Me.Label21.Location = New System.Drawing.Point(365, 245)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(91, 14)
        Me.Label21.TabIndex = 64
        Me.Label21.Text = """负""计算结果"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.Location = New System.Drawing.Point(28, 327)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(21, 14)
        Me.Label5.TabIndex = 65
        Me.Label5.Text = "×"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label6.Location = New System.Drawing.Point(28, 363)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(21, 14)
        Me.Label6.TabIndex = 66
        Me.Label6.Text = "×"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label22.Location = New System.Drawing.Point(28, 400)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(21, 14)
        Me.Label22.TabIndex = 68
        Me.Label22.Text = "×"
        '
        'ComboBoxchengzi1
        '
        Me.ComboBoxchengzi1.FormattingEnabled = True
        Me.ComboBoxchengzi1.Location = New System.Drawing.Point(238, 283)
        Me.ComboBoxchengzi1.Name = "ComboBoxchengzi1"
        Me.ComboBoxchengzi1.Size = New System.Drawing.Size(94, 22)
        Me.ComboBoxchengzi1.TabIndex = 69
        Me.ComboBoxchengzi1.Text = "常用系数1"
        '
        'ButtonqiuheClipboard
        '
        Me.ButtonqiuheClipboard.Image = CType(resources.GetObject("ButtonqiuheClipboard.Image"), System.Drawing.Image)
        Me.ButtonqiuheClipboard.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonqiuheClipboard.Location = New System.Drawing.Point(589, 420)
        Me.ButtonqiuheClipboard.Name = "ButtonqiuheClipboard"
        Me.ButtonqiuheClipboard.Size = New System.Drawing.Size(25, 24)
        Me.ButtonqiuheClipboard.TabIndex = 74
        Me.ButtonqiuheClipboard.UseVisualStyleBackColor = True
        '
        'ComboBoxchengzi2
        '
        Me.ComboBoxchengzi2.FormattingEnabled = True
        Me.ComboBoxchengzi2.Location = New System.Drawing.Point(238, 319)
        Me.ComboBoxchengzi2.Name = "ComboBoxchengzi2"
        Me.ComboBoxchengzi2.Size = New System.Drawing.Size(94, 22)
        Me.ComboBoxchengzi2.TabIndex = 75
        Me.ComboBoxchengzi2.Text = "常用系数2"
        '
        'ComboBoxchengzi3
        '
        Me.ComboBoxchengzi3.FormattingEnabled = True
        Me.ComboBoxchengzi3.Location = New System.Drawing.Point(239, 355)
        Me.ComboBoxchengzi3.Name = "ComboBoxchengzi3"
        Me.ComboBoxchengzi3.Size = New System.Drawing.Size(94, 22)
        Me.ComboBoxchengzi3.TabIndex = 76
        Me.ComboBoxchengzi3.Text = "常用系数3"
        '
        'ButtonChangYongXiShuSheZhi
        '
        Me.ButtonChangYongXiShuSheZhi.BackColor = System.Drawing.SystemColors.Info
        Me.ButtonChangYongXiShuSheZhi.Location = New System.Drawing.Point(191, 588)
        Me.ButtonChangYongXiShuSheZhi.Name = "ButtonChangYongXiShuSheZhi"
        Me.ButtonChangYongXiShuSheZhi.Size = New System.Drawing.Size(107, 22)
        Me.ButtonChangYongXiShuSheZhi.TabIndex = 77
        Me.ButtonChangYongXiShuSheZhi.Text = "常用系数设置"
        Me.ButtonChangYongXiShuSheZhi.UseVisualStyleBackColor = False
        '
        'ButtonchengzijieguoClipboard
        '
        Me.ButtonchengzijieguoClipboard.Image = CType(resources.GetObject("ButtonchengzijieguoClipboard.Image"), System.Drawing.Image)
        Me.ButtonchengzijieguoClipboard.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonchengzijieguoClipboard.Location = New System.Drawing.Point(307, 434)
        Me.ButtonchengzijieguoClipboard.Name = "ButtonchengzijieguoClipboard"
        Me.ButtonchengzijieguoClipboard.Size = New System.Drawing.Size(25, 24)
        Me.ButtonchengzijieguoClipboard.TabIndex = 73
        Me.ButtonchengzijieguoClipboard.UseVisualStyleBackColor = True
        '
        'ButtondanxiangqiuheClipboard
        '
        Me.ButtondanxiangqiuheClipboard.Image = CType(resources.GetObject("ButtondanxiangqiuheClipboard.Image"), System.Drawing.Image)
        Me.ButtondanxiangqiuheClipboard.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtondanxiangqiuheClipboard.Location = New System.Drawing.Point(840, 574)
        Me.ButtondanxiangqiuheClipboard.Name = "ButtondanxiangqiuheClipboard"
        Me.ButtondanxiangqiuheClipboard.Size = New System.Drawing.Size(25, 24)
        Me.ButtondanxiangqiuheClipboard.TabIndex = 78
        Me.ButtondanxiangqiuheClipboard.UseVisualStyleBackColor = True
        '
        'ButtonjihejieguoClipboard
        '
        Me.ButtonjihejieguoClipboard.Image = CType(resources.GetObject("ButtonjihejieguoClipboard.Image"), System.Drawing.Image)
        Me.ButtonjihejieguoClipboard.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonjihejieguoClipboard.Location = New System.Drawing.Point(307, 245)
        Me.ButtonjihejieguoClipboard.Name = "ButtonjihejieguoClipboard"
        Me.ButtonjihejieguoClipboard.Size = New System.Drawing.Size(25, 24)
        Me.ButtonjihejieguoClipboard.TabIndex = 79
        Me.ButtonjihejieguoClipboard.UseVisualStyleBackColor = True
        '
        'ComboBoxchengzi4
        '
        Me.ComboBoxchengzi4.FormattingEnabled = True
        Me.ComboBoxchengzi4.Location = New System.Drawing.Point(239, 392)
        Me.ComboBoxchengzi4.Name = "ComboBoxchengzi4"
        Me.ComboBoxchengzi4.Size = New System.Drawing.Size(94, 22)
        Me.ComboBoxchengzi4.TabIndex = 80
        Me.ComboBoxchengzi4.Text = "常用系数4"
        '
        'ComboBoxchengzi5
        '
        Me.ComboBoxchengzi5.FormattingEnabled = True
        Me.ComboBoxchengzi5.Location = New System.Drawing.Point(522, 503)
        Me.ComboBoxchengzi5.Name = "ComboBoxchengzi5"
        Me.ComboBoxchengzi5.Size = New System.Drawing.Size(93, 22)
        Me.ComboBoxchengzi5.TabIndex = 81
        Me.ComboBoxchengzi5.Text = "常用系数5"
        '
        'ComboBoxchengzi6
        '
        Me.ComboBoxchengzi6.FormattingEnabled = True
        Me.ComboBoxchengzi6.Location = New System.Drawing.Point(521, 540)
        Me.ComboBoxchengzi6.Name = "ComboBoxchengzi6"
        Me.ComboBoxchengzi6.Size = New System.Drawing.Size(93, 22)
        Me.ComboBoxchengzi6.TabIndex = 82
        Me.ComboBoxchengzi6.Text = "常用系数6"
        '
        'TextBoxchengzi4
        '
        Me.TextBoxchengzi4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxchengzi4.Location = New System.Drawing.Point(55, 391)
        Me.TextBoxchengzi4.Name = "TextBoxchengzi4"
        Me.TextBoxchengzi4.Size = New System.Drawing.Size(175, 23)
        Me.TextBoxchengzi4.TabIndex = 83
        Me.TextBoxchengzi4.Text = "1"
        '
        '几何组合计算
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(881, 651)
        Me.Controls.Add(Me.TextBoxchengzi4)
        Me.Controls.Add(Me.ComboBoxchengzi6)
        Me.Controls.Add(Me.ComboBoxchengzi5)
        Me.Controls.Add(Me.ComboBoxchengzi4)
        Me.Controls.Add(Me.ButtonjihejieguoClipboard)
        Me.Controls.Add(Me.ButtondanxiangqiuheClipboard)
        Me.Controls.Add(Me.ButtonChangYongXiShuSheZhi)
        Me.Controls.Add(Me.ComboBoxchengzi3)
        Me.Controls.Add(Me.ComboBoxchengzi2)
        Me.Controls.Add(Me.ButtonqiuheClipboard)
        Me.Controls.Add(Me.ButtonchengzijieguoClipboard)
        Me.Controls.Add(Me.ComboBoxchengzi1)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.TextBoxshowall)
        Me.Controls.Add(Me.Buttoncleardanxiang)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.TextBoxqiuhe)
        Me.Controls.Add(Me.Buttonclearfu)
        Me.Controls.Add(Me.Buttonclearzheng)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Buttonclear)
        Me.Controls.Add(Me.Buttondeldanxiang)
        Me.Controls.Add(Me.Buttondelfu)
        Me.Controls.Add(Me.Buttondelzheng)
        Me.Controls.Add(Me.PictureBox)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Buttonadddanxaingjieguo1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TextBoxchengzi6)
        Me.Controls.Add(Me.TextBoxchengzi5)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBoxremark)
        Me.Controls.Add(Me.TextBoxdanxiangqiuhe)
        Me.Controls.Add(Me.Buttondanxiangqiuhe)
        Me.Controls.Add(Me.ListBoxdanxiangjieguo)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Buttonadddanxaingjieguo2)
        Me.Controls.Add(Me.ListBoxfu)
        Me.Controls.Add(Me.ListBoxzheng)
        Me.Controls.Add(Me.Buttonaddfu)
        Me.Controls.Add(Me.Buttonaddzheng)
        Me.Controls.Add(Me.TextBoxchengzijieguo)
        Me.Controls.Add(Me.Buttonchengzijieguo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBoxchengzi3)
        Me.Controls.Add(Me.TextBoxchengzi2)
        Me.Controls.Add(Me.TextBoxchengzi1)
        Me.Controls.Add(Me.TextBoxjihejieguo)
        Me.Controls.Add(Me.ComboBoxd1r1)
        Me.Controls.Add(Me.TextBoxd1r1)
        Me.Controls.Add(Me.ComboBoxd2r2)
        Me.Controls.Add(Me.TextBoxb)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBoxh)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBoxd2r2)
        Me.Controls.Add(Me.TextBoxa)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ListBoxVgongsi)
        Me.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(889, 685)
        Me.MinimumSize = New System.Drawing.Size(889, 685)
        Me.Name = "几何组合计算"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "几何组合计算"
        CType(Me.PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListBoxVgongsi As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxa As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxd2r2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxh As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxb As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxd2r2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxd1r1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxd1r1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxjihejieguo As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxchengzi1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxchengzi2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxchengzi3 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxchengzijieguo As System.Windows.Forms.TextBox
    Friend WithEvents Buttonchengzijieguo As System.Windows.Forms.Button
    Friend WithEvents Buttonaddzheng As System.Windows.Forms.Button
    Friend WithEvents Buttonaddfu As System.Windows.Forms.Button
    Friend WithEvents ListBoxzheng As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxfu As System.Windows.Forms.ListBox
    Friend WithEvents Buttonadddanxaingjieguo2 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ListBoxdanxiangjieguo As System.Windows.Forms.ListBox
    Friend WithEvents Buttondanxiangqiuhe As System.Windows.Forms.Button
    Friend WithEvents TextBoxdanxiangqiuhe As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxremark As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBoxchengzi6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxchengzi5 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Buttonadddanxaingjieguo1 As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Buttondelzheng As System.Windows.Forms.Button
    Friend WithEvents Buttondelfu As System.Windows.Forms.Button
    Friend WithEvents Buttondeldanxiang As System.Windows.Forms.Button
    Friend WithEvents Buttonclear As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Buttonclearzheng As System.Windows.Forms.Button
    Friend WithEvents Buttonclearfu As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBoxqiuhe As System.Windows.Forms.TextBox
    Friend WithEvents Buttoncleardanxiang As System.Windows.Forms.Button
    Friend WithEvents TextBoxshowall As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxchengzi1 As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonqiuheClipboard As System.Windows.Forms.Button
    Friend WithEvents ComboBoxchengzi2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxchengzi3 As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonChangYongXiShuSheZhi As System.Windows.Forms.Button
    Friend WithEvents ButtonchengzijieguoClipboard As System.Windows.Forms.Button
    Friend WithEvents ButtondanxiangqiuheClipboard As System.Windows.Forms.Button
    Friend WithEvents ButtonjihejieguoClipboard As System.Windows.Forms.Button
    Friend WithEvents ComboBoxchengzi4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxchengzi5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxchengzi6 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxchengzi4 As System.Windows.Forms.TextBox
End Class
