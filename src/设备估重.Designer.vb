Partial Public Class 设备估重
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(设备估重))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ButtonTuoYuanTianJia = New System.Windows.Forms.Button()
        Me.TextBoxTuoYuanJieGuo = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxTuoYuanShuoMing = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBoxTuoYuanNeiJing = New System.Windows.Forms.TextBox()
        Me.ButtonTuoYuanDengYu = New System.Windows.Forms.Button()
        Me.TextBoxTuoYuanHouDu = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBoxTuoYuanZhiBian = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBoxTuoYuanMiDu = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ListBoxJieGuo = New System.Windows.Forms.ListBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ButtonQiuGuanTianJia = New System.Windows.Forms.Button()
        Me.TextBoxQiuGuanJieGuo = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxQiuGuanShuoMing = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBoxQiuGuanNeiJing = New System.Windows.Forms.TextBox()
        Me.ButtonQiuGuanDengYu = New System.Windows.Forms.Button()
        Me.TextBoxQiuGuanHouDu = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBoxQiuGuanZhiBian = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBoxQiuGuanMiDu = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ButtonPingFengTianJia = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBoxPingFengJieGuo = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBoxPingFengShuoMing = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBoxPingFengZhiJing = New System.Windows.Forms.TextBox()
        Me.ButtonPingFengDengYu = New System.Windows.Forms.Button()
        Me.TextBoxPingFengHouDu = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBoxPingFengMiDu = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.TextBoxZuiDuanZuiDiNeiJing = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.TextBoxZuiDuanZuiDingNeiJing = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBoxZuiDuanMiDu = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.TextBoxZuiDuanXiaoDuanZhiBian = New System.Windows.Forms.TextBox()
        Me.TextBoxZuiDuanDaDuanZhiBian = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TextBoxZuiDuanDaDuanHouDu = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.ButtonZuiDuanTianJia = New System.Windows.Forms.Button()
        Me.TextBoxZuiDuanZuiDuanGaoDu = New System.Windows.Forms.TextBox()
        Me.TextBoxZuiDuanJieGuo = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBoxZuiDuanShuoMing = New System.Windows.Forms.TextBox()
        Me.TextBoxZuiDuanXiaoDuanZhiJing = New System.Windows.Forms.TextBox()
        Me.ButtonZuiDuanDengYu = New System.Windows.Forms.Button()
        Me.TextBoxZuiDuanDaDuanZhiJing = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBoxZuiDuanXiaoDuanHouDu = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBoxZuiDuanZuiDuanHouDu = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.ButtonTongTiTianJia = New System.Windows.Forms.Button()
        Me.TextBoxTongTiJieGuo = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBoxTongTiShuoMing = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBoxTongTiNeiJing = New System.Windows.Forms.TextBox()
        Me.ButtonTongTiDengYu = New System.Windows.Forms.Button()
        Me.TextBoxTongTiHouDu = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBoxTongTiChangDu = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBoxTongTiMiDu = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.ButtonGuanBanTianJia = New System.Windows.Forms.Button()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.TextBoxGuanBanMiDu = New System.Windows.Forms.TextBox()
        Me.TextBoxGuanBanJieGuo = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBoxGuanBanShuoMing = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBoxGuanBanZhiJing = New System.Windows.Forms.TextBox()
        Me.ButtonGuanBanDengYu = New System.Windows.Forms.Button()
        Me.TextBoxGuanBanHouDu = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBoxGuanBanKongJing = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBoxGuanBanKongShu = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TextBoxSheBeiFaLanZhiJing = New System.Windows.Forms.TextBox()
        Me.ButtonSheBeiFaLanTianJia = New System.Windows.Forms.Button()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.ComboBoxSheBeiFaLan = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TextBoxSheBeiFaLanJieGuo = New System.Windows.Forms.TextBox()
        Me.TextBoxSheBeiFaLanShuoMing = New System.Windows.Forms.TextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.ComboBoxAnZuo = New System.Windows.Forms.ComboBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.ButtonAnZuoTianJia = New System.Windows.Forms.Button()
        Me.TextBoxAnZuoZhiJing = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TextBoxAnZuoShuoMing = New System.Windows.Forms.TextBox()
        Me.TextBoxAnZuoJieGuo = New System.Windows.Forms.TextBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TextBoxZhiLiuBanXiShu = New System.Windows.Forms.TextBox()
        Me.ButtonZheLiuBanXiangSuan = New System.Windows.Forms.Button()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TextBoxZhiLiuBanBanShu = New System.Windows.Forms.TextBox()
        Me.ButtonZhiLiuBanTianJia = New System.Windows.Forms.Button()
        Me.TextBoxZhiLiuBanJieGuo = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TextBoxZhiLiuBanShuoMing = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TextBoxZhiLiuBanZhiJing = New System.Windows.Forms.TextBox()
        Me.ButtonZhiLiuBanDengYu = New System.Windows.Forms.Button()
        Me.TextBoxZhiLiuBanHouDu = New System.Windows.Forms.TextBox()
        Me.TextBoxZhiLiuBanMiDu = New System.Windows.Forms.TextBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.ButtonHuanReGuanTianJia = New System.Windows.Forms.Button()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.TextBoxHuanReGuanGuanShu = New System.Windows.Forms.TextBox()
        Me.TextBoxHuanReGuanJieGuo = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TextBoxHuanReGuanShuoMing = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TextBoxHuanReGuanWaiJing = New System.Windows.Forms.TextBox()
        Me.ButtonHuanReGuanDengYu = New System.Windows.Forms.Button()
        Me.TextBoxHuanReGuanHouDu = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.TextBoxHuanReGuanGuanChang = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TextBoxHuanReGuanMiDu = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.DataGridViewGuZhong = New System.Windows.Forms.DataGridView()
        Me.LabelDGShuoMing = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.TextBoxGongChengChiCun = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.TextBoxSheJiWenDu = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextBoxSheJiYaLi = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBoxXiangMuMingCheng = New System.Windows.Forms.TextBox()
        Me.TextBoxZhuXiangMingCheng = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TextBoxSheBeiMingCheng = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.TextBoxSheBeiWeiHao = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.ButtonQunZuoXiangSuan = New System.Windows.Forms.Button()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.ButtonQunZuoTianJia = New System.Windows.Forms.Button()
        Me.TextBoxQunZuoXiShu = New System.Windows.Forms.TextBox()
        Me.TextBoxQunZuoJieGuo = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TextBoxQunZuoShuoMing = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.TextBoxQunZuoNeiJing = New System.Windows.Forms.TextBox()
        Me.ButtonQunZuoDengYu = New System.Windows.Forms.Button()
        Me.TextBoxQunZuoHouDu = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TextBoxQunZuoGaoDu = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.TextBoxQunZuoMiDu = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.ComboBoxZhiTui = New System.Windows.Forms.ComboBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.ButtonTuiZuoTianJia = New System.Windows.Forms.Button()
        Me.TextBoxTuiZuoZhiJing = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.TextBoxTuiZuoShuoMing = New System.Windows.Forms.TextBox()
        Me.TextBoxTuiZuoJieGuo = New System.Windows.Forms.TextBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.ButtonQiTaTianJia = New System.Windows.Forms.Button()
        Me.TextBoxQiTaShuoMing = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.TextBoxQiTaJieGuo = New System.Windows.Forms.TextBox()
        Me.ButtonCleanTextbox = New System.Windows.Forms.Button()
        Me.ButtonJiSuanZhongZhong = New System.Windows.Forms.Button()
        Me.TextBoxqiuhe = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.ButtonDatagridSize = New System.Windows.Forms.Button()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.DataGridViewGuZhong, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ButtonTuoYuanTianJia)
        Me.GroupBox2.Controls.Add(Me.TextBoxTuoYuanJieGuo)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.TextBoxTuoYuanShuoMing)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.TextBoxTuoYuanNeiJing)
        Me.GroupBox2.Controls.Add(Me.ButtonTuoYuanDengYu)
        Me.GroupBox2.Controls.Add(Me.TextBoxTuoYuanHouDu)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.TextBoxTuoYuanZhiBian)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.TextBoxTuoYuanMiDu)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(288, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(127, 219)
        Me.GroupBox2.TabIndex = 12
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "椭圆封头EHA"
        '
        'ButtonTuoYuanTianJia
        '
        Me.ButtonTuoYuanTianJia.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonTuoYuanTianJia.Location = New System.Drawing.Point(58, 187)
        Me.ButtonTuoYuanTianJia.Name = "ButtonTuoYuanTianJia"
        Me.ButtonTuoYuanTianJia.Size = New System.Drawing.Size(58, 26)
        Me.ButtonTuoYuanTianJia.TabIndex = 22
        Me.ButtonTuoYuanTianJia.Text = "添加↓"
        Me.ButtonTuoYuanTianJia.UseVisualStyleBackColor = True
        '
        'TextBoxTuoYuanJieGuo
        '
        Me.TextBoxTuoYuanJieGuo.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxTuoYuanJieGuo.Location = New System.Drawing.Point(64, 160)
        Me.TextBoxTuoYuanJieGuo.Name = "TextBoxTuoYuanJieGuo"
        Me.TextBoxTuoYuanJieGuo.Size = New System.Drawing.Size(53, 21)
        Me.TextBoxTuoYuanJieGuo.TabIndex = 20
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.Location = New System.Drawing.Point(14, 134)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 14)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "说明"
        '
        'TextBoxTuoYuanShuoMing
        '
        Me.TextBoxTuoYuanShuoMing.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxTuoYuanShuoMing.Location = New System.Drawing.Point(65, 130)
        Me.TextBoxTuoYuanShuoMing.Name = "TextBoxTuoYuanShuoMing"
        Me.TextBoxTuoYuanShuoMing.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxTuoYuanShuoMing.TabIndex = 19
        Me.TextBoxTuoYuanShuoMing.Text = "椭圆封头"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(14, 110)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 14)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "密度ρ"
        '
        'TextBoxTuoYuanNeiJing
        '
        Me.TextBoxTuoYuanNeiJing.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxTuoYuanNeiJing.Location = New System.Drawing.Point(65, 20)
        Me.TextBoxTuoYuanNeiJing.Name = "TextBoxTuoYuanNeiJing"
        Me.TextBoxTuoYuanNeiJing.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxTuoYuanNeiJing.TabIndex = 15
        '
        'ButtonTuoYuanDengYu
        '
        Me.ButtonTuoYuanDengYu.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonTuoYuanDengYu.Location = New System.Drawing.Point(6, 160)
        Me.ButtonTuoYuanDengYu.Name = "ButtonTuoYuanDengYu"
        Me.ButtonTuoYuanDengYu.Size = New System.Drawing.Size(50, 21)
        Me.ButtonTuoYuanDengYu.TabIndex = 21
        Me.ButtonTuoYuanDengYu.Text = "质量="
        Me.ButtonTuoYuanDengYu.UseVisualStyleBackColor = True
        '
        'TextBoxTuoYuanHouDu
        '
        Me.TextBoxTuoYuanHouDu.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxTuoYuanHouDu.Location = New System.Drawing.Point(65, 48)
        Me.TextBoxTuoYuanHouDu.Name = "TextBoxTuoYuanHouDu"
        Me.TextBoxTuoYuanHouDu.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxTuoYuanHouDu.TabIndex = 16
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.Location = New System.Drawing.Point(13, 83)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 14)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "直边l"
        '
        'TextBoxTuoYuanZhiBian
        '
        Me.TextBoxTuoYuanZhiBian.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxTuoYuanZhiBian.Location = New System.Drawing.Point(64, 76)
        Me.TextBoxTuoYuanZhiBian.Name = "TextBoxTuoYuanZhiBian"
        Me.TextBoxTuoYuanZhiBian.Size = New System.Drawing.Size(53, 21)
        Me.TextBoxTuoYuanZhiBian.TabIndex = 17
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.Location = New System.Drawing.Point(13, 55)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 14)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "厚度δ"
        '
        'TextBoxTuoYuanMiDu
        '
        Me.TextBoxTuoYuanMiDu.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxTuoYuanMiDu.Location = New System.Drawing.Point(65, 103)
        Me.TextBoxTuoYuanMiDu.Name = "TextBoxTuoYuanMiDu"
        Me.TextBoxTuoYuanMiDu.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxTuoYuanMiDu.TabIndex = 18
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label6.Location = New System.Drawing.Point(14, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(42, 14)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "内径D"
        '
        'ListBoxJieGuo
        '
        Me.ListBoxJieGuo.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ListBoxJieGuo.FormattingEnabled = True
        Me.ListBoxJieGuo.ItemHeight = 14
        Me.ListBoxJieGuo.Location = New System.Drawing.Point(851, 272)
        Me.ListBoxJieGuo.Name = "ListBoxJieGuo"
        Me.ListBoxJieGuo.ScrollAlwaysVisible = True
        Me.ListBoxJieGuo.Size = New System.Drawing.Size(146, 340)
        Me.ListBoxJieGuo.TabIndex = 30
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ButtonQiuGuanTianJia)
        Me.GroupBox1.Controls.Add(Me.TextBoxQiuGuanJieGuo)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TextBoxQiuGuanShuoMing)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.TextBoxQiuGuanNeiJing)
        Me.GroupBox1.Controls.Add(Me.ButtonQiuGuanDengYu)
        Me.GroupBox1.Controls.Add(Me.TextBoxQiuGuanHouDu)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.TextBoxQiuGuanZhiBian)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.TextBoxQiuGuanMiDu)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(431, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(127, 219)
        Me.GroupBox1.TabIndex = 29
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "球形封头"
        '
        'ButtonQiuGuanTianJia
        '
        Me.ButtonQiuGuanTianJia.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonQiuGuanTianJia.Location = New System.Drawing.Point(59, 187)
        Me.ButtonQiuGuanTianJia.Name = "ButtonQiuGuanTianJia"
        Me.ButtonQiuGuanTianJia.Size = New System.Drawing.Size(58, 26)
        Me.ButtonQiuGuanTianJia.TabIndex = 16
        Me.ButtonQiuGuanTianJia.Text = "添加↓"
        Me.ButtonQiuGuanTianJia.UseVisualStyleBackColor = True
        '
        'TextBoxQiuGuanJieGuo
        '
        Me.TextBoxQiuGuanJieGuo.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxQiuGuanJieGuo.Location = New System.Drawing.Point(64, 159)
        Me.TextBoxQiuGuanJieGuo.Name = "TextBoxQiuGuanJieGuo"
        Me.TextBoxQiuGuanJieGuo.Size = New System.Drawing.Size(53, 21)
        Me.TextBoxQiuGuanJieGuo.TabIndex = 13
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.Location = New System.Drawing.Point(14, 134)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 14)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "说明"
        '
        'TextBoxQiuGuanShuoMing
        '
        Me.TextBoxQiuGuanShuoMing.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxQiuGuanShuoMing.Location = New System.Drawing.Point(64, 133)
        Me.TextBoxQiuGuanShuoMing.Name = "TextBoxQiuGuanShuoMing"
        Me.TextBoxQiuGuanShuoMing.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxQiuGuanShuoMing.TabIndex = 11
        Me.TextBoxQiuGuanShuoMing.Text = "球形封头"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label7.Location = New System.Drawing.Point(14, 110)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 14)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "密度ρ"
        '
        'TextBoxQiuGuanNeiJing
        '
        Me.TextBoxQiuGuanNeiJing.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxQiuGuanNeiJing.Location = New System.Drawing.Point(65, 20)
        Me.TextBoxQiuGuanNeiJing.Name = "TextBoxQiuGuanNeiJing"
        Me.TextBoxQiuGuanNeiJing.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxQiuGuanNeiJing.TabIndex = 23
        '
        'ButtonQiuGuanDengYu
        '
        Me.ButtonQiuGuanDengYu.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonQiuGuanDengYu.Location = New System.Drawing.Point(6, 158)
        Me.ButtonQiuGuanDengYu.Name = "ButtonQiuGuanDengYu"
        Me.ButtonQiuGuanDengYu.Size = New System.Drawing.Size(50, 21)
        Me.ButtonQiuGuanDengYu.TabIndex = 9
        Me.ButtonQiuGuanDengYu.Text = "质量="
        Me.ButtonQiuGuanDengYu.UseVisualStyleBackColor = True
        '
        'TextBoxQiuGuanHouDu
        '
        Me.TextBoxQiuGuanHouDu.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxQiuGuanHouDu.Location = New System.Drawing.Point(65, 48)
        Me.TextBoxQiuGuanHouDu.Name = "TextBoxQiuGuanHouDu"
        Me.TextBoxQiuGuanHouDu.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxQiuGuanHouDu.TabIndex = 24
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label8.Location = New System.Drawing.Point(14, 83)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(42, 14)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "直边l"
        '
        'TextBoxQiuGuanZhiBian
        '
        Me.TextBoxQiuGuanZhiBian.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxQiuGuanZhiBian.Location = New System.Drawing.Point(64, 76)
        Me.TextBoxQiuGuanZhiBian.Name = "TextBoxQiuGuanZhiBian"
        Me.TextBoxQiuGuanZhiBian.Size = New System.Drawing.Size(53, 21)
        Me.TextBoxQiuGuanZhiBian.TabIndex = 25
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label9.Location = New System.Drawing.Point(10, 55)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(49, 14)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "厚度δ"
        '
        'TextBoxQiuGuanMiDu
        '
        Me.TextBoxQiuGuanMiDu.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxQiuGuanMiDu.Location = New System.Drawing.Point(65, 103)
        Me.TextBoxQiuGuanMiDu.Name = "TextBoxQiuGuanMiDu"
        Me.TextBoxQiuGuanMiDu.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxQiuGuanMiDu.TabIndex = 5
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label10.Location = New System.Drawing.Point(14, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(42, 14)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "内径D"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ButtonPingFengTianJia)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.TextBoxPingFengJieGuo)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.TextBoxPingFengShuoMing)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.TextBoxPingFengZhiJing)
        Me.GroupBox3.Controls.Add(Me.ButtonPingFengDengYu)
        Me.GroupBox3.Controls.Add(Me.TextBoxPingFengHouDu)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.TextBoxPingFengMiDu)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(573, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(127, 219)
        Me.GroupBox3.TabIndex = 31
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "平封头"
        '
        'ButtonPingFengTianJia
        '
        Me.ButtonPingFengTianJia.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonPingFengTianJia.Location = New System.Drawing.Point(58, 187)
        Me.ButtonPingFengTianJia.Name = "ButtonPingFengTianJia"
        Me.ButtonPingFengTianJia.Size = New System.Drawing.Size(58, 26)
        Me.ButtonPingFengTianJia.TabIndex = 18
        Me.ButtonPingFengTianJia.Text = "添加↓"
        Me.ButtonPingFengTianJia.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label13.Location = New System.Drawing.Point(14, 24)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(91, 14)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "按圆柱体估算"
        '
        'TextBoxPingFengJieGuo
        '
        Me.TextBoxPingFengJieGuo.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxPingFengJieGuo.Location = New System.Drawing.Point(64, 160)
        Me.TextBoxPingFengJieGuo.Name = "TextBoxPingFengJieGuo"
        Me.TextBoxPingFengJieGuo.Size = New System.Drawing.Size(53, 21)
        Me.TextBoxPingFengJieGuo.TabIndex = 13
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label11.Location = New System.Drawing.Point(14, 136)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(35, 14)
        Me.Label11.TabIndex = 12
        Me.Label11.Text = "说明"
        '
        'TextBoxPingFengShuoMing
        '
        Me.TextBoxPingFengShuoMing.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxPingFengShuoMing.Location = New System.Drawing.Point(64, 133)
        Me.TextBoxPingFengShuoMing.Name = "TextBoxPingFengShuoMing"
        Me.TextBoxPingFengShuoMing.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxPingFengShuoMing.TabIndex = 11
        Me.TextBoxPingFengShuoMing.Text = "平封头"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label12.Location = New System.Drawing.Point(14, 109)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(49, 14)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "密度ρ"
        '
        'TextBoxPingFengZhiJing
        '
        Me.TextBoxPingFengZhiJing.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxPingFengZhiJing.Location = New System.Drawing.Point(64, 51)
        Me.TextBoxPingFengZhiJing.Name = "TextBoxPingFengZhiJing"
        Me.TextBoxPingFengZhiJing.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxPingFengZhiJing.TabIndex = 2
        '
        'ButtonPingFengDengYu
        '
        Me.ButtonPingFengDengYu.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonPingFengDengYu.Location = New System.Drawing.Point(6, 160)
        Me.ButtonPingFengDengYu.Name = "ButtonPingFengDengYu"
        Me.ButtonPingFengDengYu.Size = New System.Drawing.Size(50, 21)
        Me.ButtonPingFengDengYu.TabIndex = 9
        Me.ButtonPingFengDengYu.Text = "质量="
        Me.ButtonPingFengDengYu.UseVisualStyleBackColor = True
        '
        'TextBoxPingFengHouDu
        '
        Me.TextBoxPingFengHouDu.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxPingFengHouDu.Location = New System.Drawing.Point(64, 79)
        Me.TextBoxPingFengHouDu.Name = "TextBoxPingFengHouDu"
        Me.TextBoxPingFengHouDu.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxPingFengHouDu.TabIndex = 3
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label14.Location = New System.Drawing.Point(14, 83)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(35, 14)
        Me.Label14.TabIndex = 7
        Me.Label14.Text = "厚度"
        '
        'TextBoxPingFengMiDu
        '
        Me.TextBoxPingFengMiDu.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxPingFengMiDu.Location = New System.Drawing.Point(65, 106)
        Me.TextBoxPingFengMiDu.Name = "TextBoxPingFengMiDu"
        Me.TextBoxPingFengMiDu.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxPingFengMiDu.TabIndex = 5
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label15.Location = New System.Drawing.Point(13, 55)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(42, 14)
        Me.Label15.TabIndex = 6
        Me.Label15.Text = "直径D"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label74)
        Me.GroupBox4.Controls.Add(Me.TextBoxZuiDuanZuiDiNeiJing)
        Me.GroupBox4.Controls.Add(Me.Label73)
        Me.GroupBox4.Controls.Add(Me.TextBoxZuiDuanZuiDingNeiJing)
        Me.GroupBox4.Controls.Add(Me.Label52)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.TextBoxZuiDuanMiDu)
        Me.GroupBox4.Controls.Add(Me.Label55)
        Me.GroupBox4.Controls.Add(Me.Label54)
        Me.GroupBox4.Controls.Add(Me.TextBoxZuiDuanXiaoDuanZhiBian)
        Me.GroupBox4.Controls.Add(Me.TextBoxZuiDuanDaDuanZhiBian)
        Me.GroupBox4.Controls.Add(Me.Label51)
        Me.GroupBox4.Controls.Add(Me.TextBoxZuiDuanDaDuanHouDu)
        Me.GroupBox4.Controls.Add(Me.Label53)
        Me.GroupBox4.Controls.Add(Me.ButtonZuiDuanTianJia)
        Me.GroupBox4.Controls.Add(Me.TextBoxZuiDuanZuiDuanGaoDu)
        Me.GroupBox4.Controls.Add(Me.TextBoxZuiDuanJieGuo)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.TextBoxZuiDuanShuoMing)
        Me.GroupBox4.Controls.Add(Me.TextBoxZuiDuanXiaoDuanZhiJing)
        Me.GroupBox4.Controls.Add(Me.ButtonZuiDuanDengYu)
        Me.GroupBox4.Controls.Add(Me.TextBoxZuiDuanDaDuanZhiJing)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.TextBoxZuiDuanXiaoDuanHouDu)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.TextBoxZuiDuanZuiDuanHouDu)
        Me.GroupBox4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(714, 12)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(283, 219)
        Me.GroupBox4.TabIndex = 35
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "锥段(封头)"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label74.Location = New System.Drawing.Point(143, 112)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(77, 14)
        Me.Label74.TabIndex = 39
        Me.Label74.Text = "锥底内径d2"
        '
        'TextBoxZuiDuanZuiDiNeiJing
        '
        Me.TextBoxZuiDuanZuiDiNeiJing.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxZuiDuanZuiDiNeiJing.Location = New System.Drawing.Point(225, 106)
        Me.TextBoxZuiDuanZuiDiNeiJing.Name = "TextBoxZuiDuanZuiDiNeiJing"
        Me.TextBoxZuiDuanZuiDiNeiJing.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxZuiDuanZuiDiNeiJing.TabIndex = 38
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label73.Location = New System.Drawing.Point(6, 111)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(77, 14)
        Me.Label73.TabIndex = 37
        Me.Label73.Text = "锥顶内径d1"
        '
        'TextBoxZuiDuanZuiDingNeiJing
        '
        Me.TextBoxZuiDuanZuiDingNeiJing.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxZuiDuanZuiDingNeiJing.Location = New System.Drawing.Point(88, 105)
        Me.TextBoxZuiDuanZuiDingNeiJing.Name = "TextBoxZuiDuanZuiDingNeiJing"
        Me.TextBoxZuiDuanZuiDingNeiJing.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxZuiDuanZuiDingNeiJing.TabIndex = 36
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label52.Location = New System.Drawing.Point(149, 137)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(70, 14)
        Me.Label52.TabIndex = 35
        Me.Label52.Text = "锥段高度l"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label19.Location = New System.Drawing.Point(170, 163)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(49, 14)
        Me.Label19.TabIndex = 34
        Me.Label19.Text = "密度ρ"
        '
        'TextBoxZuiDuanMiDu
        '
        Me.TextBoxZuiDuanMiDu.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxZuiDuanMiDu.Location = New System.Drawing.Point(225, 160)
        Me.TextBoxZuiDuanMiDu.Name = "TextBoxZuiDuanMiDu"
        Me.TextBoxZuiDuanMiDu.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxZuiDuanMiDu.TabIndex = 33
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label55.Location = New System.Drawing.Point(146, 80)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(77, 14)
        Me.Label55.TabIndex = 32
        Me.Label55.Text = "大端厚度δ"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label54.Location = New System.Drawing.Point(146, 48)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(77, 14)
        Me.Label54.TabIndex = 31
        Me.Label54.Text = "大端直边l2"
        '
        'TextBoxZuiDuanXiaoDuanZhiBian
        '
        Me.TextBoxZuiDuanXiaoDuanZhiBian.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxZuiDuanXiaoDuanZhiBian.Location = New System.Drawing.Point(87, 43)
        Me.TextBoxZuiDuanXiaoDuanZhiBian.Name = "TextBoxZuiDuanXiaoDuanZhiBian"
        Me.TextBoxZuiDuanXiaoDuanZhiBian.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxZuiDuanXiaoDuanZhiBian.TabIndex = 24
        '
        'TextBoxZuiDuanDaDuanZhiBian
        '
        Me.TextBoxZuiDuanDaDuanZhiBian.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxZuiDuanDaDuanZhiBian.Location = New System.Drawing.Point(225, 45)
        Me.TextBoxZuiDuanDaDuanZhiBian.Name = "TextBoxZuiDuanDaDuanZhiBian"
        Me.TextBoxZuiDuanDaDuanZhiBian.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxZuiDuanDaDuanZhiBian.TabIndex = 25
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label51.Location = New System.Drawing.Point(8, 47)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(77, 14)
        Me.Label51.TabIndex = 30
        Me.Label51.Text = "小端直边l1"
        '
        'TextBoxZuiDuanDaDuanHouDu
        '
        Me.TextBoxZuiDuanDaDuanHouDu.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxZuiDuanDaDuanHouDu.Location = New System.Drawing.Point(225, 76)
        Me.TextBoxZuiDuanDaDuanHouDu.Name = "TextBoxZuiDuanDaDuanHouDu"
        Me.TextBoxZuiDuanDaDuanHouDu.Size = New System.Drawing.Size(53, 21)
        Me.TextBoxZuiDuanDaDuanHouDu.TabIndex = 26
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label53.Location = New System.Drawing.Point(145, 21)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(77, 14)
        Me.Label53.TabIndex = 28
        Me.Label53.Text = "大端内径D1"
        '
        'ButtonZuiDuanTianJia
        '
        Me.ButtonZuiDuanTianJia.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonZuiDuanTianJia.Location = New System.Drawing.Point(83, 188)
        Me.ButtonZuiDuanTianJia.Name = "ButtonZuiDuanTianJia"
        Me.ButtonZuiDuanTianJia.Size = New System.Drawing.Size(58, 25)
        Me.ButtonZuiDuanTianJia.TabIndex = 22
        Me.ButtonZuiDuanTianJia.Text = "添加↓"
        Me.ButtonZuiDuanTianJia.UseVisualStyleBackColor = True
        '
        'TextBoxZuiDuanZuiDuanGaoDu
        '
        Me.TextBoxZuiDuanZuiDuanGaoDu.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxZuiDuanZuiDuanGaoDu.Location = New System.Drawing.Point(225, 133)
        Me.TextBoxZuiDuanZuiDuanGaoDu.Name = "TextBoxZuiDuanZuiDuanGaoDu"
        Me.TextBoxZuiDuanZuiDuanGaoDu.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxZuiDuanZuiDuanGaoDu.TabIndex = 27
        '
        'TextBoxZuiDuanJieGuo
        '
        Me.TextBoxZuiDuanJieGuo.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxZuiDuanJieGuo.Location = New System.Drawing.Point(88, 161)
        Me.TextBoxZuiDuanJieGuo.Name = "TextBoxZuiDuanJieGuo"
        Me.TextBoxZuiDuanJieGuo.Size = New System.Drawing.Size(53, 21)
        Me.TextBoxZuiDuanJieGuo.TabIndex = 13
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label16.Location = New System.Drawing.Point(180, 194)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(35, 14)
        Me.Label16.TabIndex = 12
        Me.Label16.Text = "说明"
        '
        'TextBoxZuiDuanShuoMing
        '
        Me.TextBoxZuiDuanShuoMing.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxZuiDuanShuoMing.Location = New System.Drawing.Point(225, 187)
        Me.TextBoxZuiDuanShuoMing.Name = "TextBoxZuiDuanShuoMing"
        Me.TextBoxZuiDuanShuoMing.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxZuiDuanShuoMing.TabIndex = 11
        Me.TextBoxZuiDuanShuoMing.Text = "锥段"
        '
        'TextBoxZuiDuanXiaoDuanZhiJing
        '
        Me.TextBoxZuiDuanXiaoDuanZhiJing.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxZuiDuanXiaoDuanZhiJing.Location = New System.Drawing.Point(87, 16)
        Me.TextBoxZuiDuanXiaoDuanZhiJing.Name = "TextBoxZuiDuanXiaoDuanZhiJing"
        Me.TextBoxZuiDuanXiaoDuanZhiJing.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxZuiDuanXiaoDuanZhiJing.TabIndex = 2
        '
        'ButtonZuiDuanDengYu
        '
        Me.ButtonZuiDuanDengYu.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonZuiDuanDengYu.Location = New System.Drawing.Point(30, 163)
        Me.ButtonZuiDuanDengYu.Name = "ButtonZuiDuanDengYu"
        Me.ButtonZuiDuanDengYu.Size = New System.Drawing.Size(50, 21)
        Me.ButtonZuiDuanDengYu.TabIndex = 9
        Me.ButtonZuiDuanDengYu.Text = "质量="
        Me.ButtonZuiDuanDengYu.UseVisualStyleBackColor = True
        '
        'TextBoxZuiDuanDaDuanZhiJing
        '
        Me.TextBoxZuiDuanDaDuanZhiJing.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxZuiDuanDaDuanZhiJing.Location = New System.Drawing.Point(225, 18)
        Me.TextBoxZuiDuanDaDuanZhiJing.Name = "TextBoxZuiDuanDaDuanZhiJing"
        Me.TextBoxZuiDuanDaDuanZhiJing.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxZuiDuanDaDuanZhiJing.TabIndex = 3
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label17.Location = New System.Drawing.Point(5, 139)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(77, 14)
        Me.Label17.TabIndex = 10
        Me.Label17.Text = "锥段厚度δ"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label18.Location = New System.Drawing.Point(6, 80)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(77, 14)
        Me.Label18.TabIndex = 8
        Me.Label18.Text = "小端厚度δ"
        '
        'TextBoxZuiDuanXiaoDuanHouDu
        '
        Me.TextBoxZuiDuanXiaoDuanHouDu.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxZuiDuanXiaoDuanHouDu.Location = New System.Drawing.Point(87, 76)
        Me.TextBoxZuiDuanXiaoDuanHouDu.Name = "TextBoxZuiDuanXiaoDuanHouDu"
        Me.TextBoxZuiDuanXiaoDuanHouDu.Size = New System.Drawing.Size(53, 21)
        Me.TextBoxZuiDuanXiaoDuanHouDu.TabIndex = 4
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label20.Location = New System.Drawing.Point(4, 20)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(77, 14)
        Me.Label20.TabIndex = 6
        Me.Label20.Text = "小端内径D1"
        '
        'TextBoxZuiDuanZuiDuanHouDu
        '
        Me.TextBoxZuiDuanZuiDuanHouDu.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxZuiDuanZuiDuanHouDu.Location = New System.Drawing.Point(87, 133)
        Me.TextBoxZuiDuanZuiDuanHouDu.Name = "TextBoxZuiDuanZuiDuanHouDu"
        Me.TextBoxZuiDuanZuiDuanHouDu.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxZuiDuanZuiDuanHouDu.TabIndex = 5
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ButtonTongTiTianJia)
        Me.GroupBox5.Controls.Add(Me.TextBoxTongTiJieGuo)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.TextBoxTongTiShuoMing)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Controls.Add(Me.TextBoxTongTiNeiJing)
        Me.GroupBox5.Controls.Add(Me.ButtonTongTiDengYu)
        Me.GroupBox5.Controls.Add(Me.TextBoxTongTiHouDu)
        Me.GroupBox5.Controls.Add(Me.Label23)
        Me.GroupBox5.Controls.Add(Me.TextBoxTongTiChangDu)
        Me.GroupBox5.Controls.Add(Me.Label24)
        Me.GroupBox5.Controls.Add(Me.TextBoxTongTiMiDu)
        Me.GroupBox5.Controls.Add(Me.Label25)
        Me.GroupBox5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(151, 12)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(127, 219)
        Me.GroupBox5.TabIndex = 33
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "筒体(节)"
        '
        'ButtonTongTiTianJia
        '
        Me.ButtonTongTiTianJia.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonTongTiTianJia.Location = New System.Drawing.Point(59, 187)
        Me.ButtonTongTiTianJia.Name = "ButtonTongTiTianJia"
        Me.ButtonTongTiTianJia.Size = New System.Drawing.Size(58, 26)
        Me.ButtonTongTiTianJia.TabIndex = 14
        Me.ButtonTongTiTianJia.Text = "添加↓"
        Me.ButtonTongTiTianJia.UseVisualStyleBackColor = True
        '
        'TextBoxTongTiJieGuo
        '
        Me.TextBoxTongTiJieGuo.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxTongTiJieGuo.Location = New System.Drawing.Point(64, 160)
        Me.TextBoxTongTiJieGuo.Name = "TextBoxTongTiJieGuo"
        Me.TextBoxTongTiJieGuo.Size = New System.Drawing.Size(53, 21)
        Me.TextBoxTongTiJieGuo.TabIndex = 13
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label21.Location = New System.Drawing.Point(20, 137)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(35, 14)
        Me.Label21.TabIndex = 12
        Me.Label21.Text = "说明"
        '
        'TextBoxTongTiShuoMing
        '
        Me.TextBoxTongTiShuoMing.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxTongTiShuoMing.Location = New System.Drawing.Point(65, 133)
        Me.TextBoxTongTiShuoMing.Name = "TextBoxTongTiShuoMing"
        Me.TextBoxTongTiShuoMing.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxTongTiShuoMing.TabIndex = 12
        Me.TextBoxTongTiShuoMing.Text = "筒体/节"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label22.Location = New System.Drawing.Point(13, 110)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(49, 14)
        Me.Label22.TabIndex = 10
        Me.Label22.Text = "密度ρ"
        '
        'TextBoxTongTiNeiJing
        '
        Me.TextBoxTongTiNeiJing.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxTongTiNeiJing.Location = New System.Drawing.Point(65, 20)
        Me.TextBoxTongTiNeiJing.Name = "TextBoxTongTiNeiJing"
        Me.TextBoxTongTiNeiJing.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxTongTiNeiJing.TabIndex = 8
        '
        'ButtonTongTiDengYu
        '
        Me.ButtonTongTiDengYu.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonTongTiDengYu.Location = New System.Drawing.Point(5, 159)
        Me.ButtonTongTiDengYu.Name = "ButtonTongTiDengYu"
        Me.ButtonTongTiDengYu.Size = New System.Drawing.Size(50, 21)
        Me.ButtonTongTiDengYu.TabIndex = 13
        Me.ButtonTongTiDengYu.Text = "质量="
        Me.ButtonTongTiDengYu.UseVisualStyleBackColor = True
        '
        'TextBoxTongTiHouDu
        '
        Me.TextBoxTongTiHouDu.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxTongTiHouDu.Location = New System.Drawing.Point(65, 48)
        Me.TextBoxTongTiHouDu.Name = "TextBoxTongTiHouDu"
        Me.TextBoxTongTiHouDu.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxTongTiHouDu.TabIndex = 9
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label23.Location = New System.Drawing.Point(13, 83)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(42, 14)
        Me.Label23.TabIndex = 8
        Me.Label23.Text = "长度l"
        '
        'TextBoxTongTiChangDu
        '
        Me.TextBoxTongTiChangDu.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxTongTiChangDu.Location = New System.Drawing.Point(64, 76)
        Me.TextBoxTongTiChangDu.Name = "TextBoxTongTiChangDu"
        Me.TextBoxTongTiChangDu.Size = New System.Drawing.Size(53, 21)
        Me.TextBoxTongTiChangDu.TabIndex = 10
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label24.Location = New System.Drawing.Point(13, 52)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(49, 14)
        Me.Label24.TabIndex = 7
        Me.Label24.Text = "厚度δ"
        '
        'TextBoxTongTiMiDu
        '
        Me.TextBoxTongTiMiDu.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxTongTiMiDu.Location = New System.Drawing.Point(65, 103)
        Me.TextBoxTongTiMiDu.Name = "TextBoxTongTiMiDu"
        Me.TextBoxTongTiMiDu.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxTongTiMiDu.TabIndex = 11
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label25.Location = New System.Drawing.Point(14, 24)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(42, 14)
        Me.Label25.TabIndex = 6
        Me.Label25.Text = "内径D"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.ButtonGuanBanTianJia)
        Me.GroupBox6.Controls.Add(Me.Label61)
        Me.GroupBox6.Controls.Add(Me.TextBoxGuanBanMiDu)
        Me.GroupBox6.Controls.Add(Me.TextBoxGuanBanJieGuo)
        Me.GroupBox6.Controls.Add(Me.Label26)
        Me.GroupBox6.Controls.Add(Me.TextBoxGuanBanShuoMing)
        Me.GroupBox6.Controls.Add(Me.Label27)
        Me.GroupBox6.Controls.Add(Me.TextBoxGuanBanZhiJing)
        Me.GroupBox6.Controls.Add(Me.ButtonGuanBanDengYu)
        Me.GroupBox6.Controls.Add(Me.TextBoxGuanBanHouDu)
        Me.GroupBox6.Controls.Add(Me.Label28)
        Me.GroupBox6.Controls.Add(Me.TextBoxGuanBanKongJing)
        Me.GroupBox6.Controls.Add(Me.Label29)
        Me.GroupBox6.Controls.Add(Me.TextBoxGuanBanKongShu)
        Me.GroupBox6.Controls.Add(Me.Label30)
        Me.GroupBox6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(288, 252)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(127, 246)
        Me.GroupBox6.TabIndex = 39
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "管板"
        '
        'ButtonGuanBanTianJia
        '
        Me.ButtonGuanBanTianJia.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonGuanBanTianJia.Location = New System.Drawing.Point(60, 213)
        Me.ButtonGuanBanTianJia.Name = "ButtonGuanBanTianJia"
        Me.ButtonGuanBanTianJia.Size = New System.Drawing.Size(58, 26)
        Me.ButtonGuanBanTianJia.TabIndex = 16
        Me.ButtonGuanBanTianJia.Text = "添加→"
        Me.ButtonGuanBanTianJia.UseVisualStyleBackColor = True
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label61.Location = New System.Drawing.Point(12, 136)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(49, 14)
        Me.Label61.TabIndex = 15
        Me.Label61.Text = "密度ρ"
        '
        'TextBoxGuanBanMiDu
        '
        Me.TextBoxGuanBanMiDu.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxGuanBanMiDu.Location = New System.Drawing.Point(64, 129)
        Me.TextBoxGuanBanMiDu.Name = "TextBoxGuanBanMiDu"
        Me.TextBoxGuanBanMiDu.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxGuanBanMiDu.TabIndex = 14
        '
        'TextBoxGuanBanJieGuo
        '
        Me.TextBoxGuanBanJieGuo.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxGuanBanJieGuo.Location = New System.Drawing.Point(64, 186)
        Me.TextBoxGuanBanJieGuo.Name = "TextBoxGuanBanJieGuo"
        Me.TextBoxGuanBanJieGuo.Size = New System.Drawing.Size(53, 21)
        Me.TextBoxGuanBanJieGuo.TabIndex = 13
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label26.Location = New System.Drawing.Point(20, 166)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(35, 14)
        Me.Label26.TabIndex = 12
        Me.Label26.Text = "说明"
        '
        'TextBoxGuanBanShuoMing
        '
        Me.TextBoxGuanBanShuoMing.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxGuanBanShuoMing.Location = New System.Drawing.Point(65, 159)
        Me.TextBoxGuanBanShuoMing.Name = "TextBoxGuanBanShuoMing"
        Me.TextBoxGuanBanShuoMing.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxGuanBanShuoMing.TabIndex = 11
        Me.TextBoxGuanBanShuoMing.Text = "管板"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label27.Location = New System.Drawing.Point(13, 106)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(42, 14)
        Me.Label27.TabIndex = 10
        Me.Label27.Text = "孔数n"
        '
        'TextBoxGuanBanZhiJing
        '
        Me.TextBoxGuanBanZhiJing.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxGuanBanZhiJing.Location = New System.Drawing.Point(65, 16)
        Me.TextBoxGuanBanZhiJing.Name = "TextBoxGuanBanZhiJing"
        Me.TextBoxGuanBanZhiJing.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxGuanBanZhiJing.TabIndex = 2
        '
        'ButtonGuanBanDengYu
        '
        Me.ButtonGuanBanDengYu.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonGuanBanDengYu.Location = New System.Drawing.Point(5, 189)
        Me.ButtonGuanBanDengYu.Name = "ButtonGuanBanDengYu"
        Me.ButtonGuanBanDengYu.Size = New System.Drawing.Size(50, 21)
        Me.ButtonGuanBanDengYu.TabIndex = 9
        Me.ButtonGuanBanDengYu.Text = "质量="
        Me.ButtonGuanBanDengYu.UseVisualStyleBackColor = True
        '
        'TextBoxGuanBanHouDu
        '
        Me.TextBoxGuanBanHouDu.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxGuanBanHouDu.Location = New System.Drawing.Point(65, 44)
        Me.TextBoxGuanBanHouDu.Name = "TextBoxGuanBanHouDu"
        Me.TextBoxGuanBanHouDu.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxGuanBanHouDu.TabIndex = 3
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label28.Location = New System.Drawing.Point(13, 79)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(42, 14)
        Me.Label28.TabIndex = 8
        Me.Label28.Text = "孔径d"
        '
        'TextBoxGuanBanKongJing
        '
        Me.TextBoxGuanBanKongJing.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxGuanBanKongJing.Location = New System.Drawing.Point(64, 72)
        Me.TextBoxGuanBanKongJing.Name = "TextBoxGuanBanKongJing"
        Me.TextBoxGuanBanKongJing.Size = New System.Drawing.Size(53, 21)
        Me.TextBoxGuanBanKongJing.TabIndex = 4
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label29.Location = New System.Drawing.Point(13, 51)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(49, 14)
        Me.Label29.TabIndex = 7
        Me.Label29.Text = "厚度δ"
        '
        'TextBoxGuanBanKongShu
        '
        Me.TextBoxGuanBanKongShu.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxGuanBanKongShu.Location = New System.Drawing.Point(65, 99)
        Me.TextBoxGuanBanKongShu.Name = "TextBoxGuanBanKongShu"
        Me.TextBoxGuanBanKongShu.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxGuanBanKongShu.TabIndex = 5
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label30.Location = New System.Drawing.Point(14, 20)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(42, 14)
        Me.Label30.TabIndex = 6
        Me.Label30.Text = "直径D"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label35)
        Me.GroupBox7.Controls.Add(Me.TextBoxSheBeiFaLanZhiJing)
        Me.GroupBox7.Controls.Add(Me.ButtonSheBeiFaLanTianJia)
        Me.GroupBox7.Controls.Add(Me.Label32)
        Me.GroupBox7.Controls.Add(Me.ComboBoxSheBeiFaLan)
        Me.GroupBox7.Controls.Add(Me.Label31)
        Me.GroupBox7.Controls.Add(Me.TextBoxSheBeiFaLanJieGuo)
        Me.GroupBox7.Controls.Add(Me.TextBoxSheBeiFaLanShuoMing)
        Me.GroupBox7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(288, 509)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(127, 165)
        Me.GroupBox7.TabIndex = 37
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "设备法兰"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label35.Location = New System.Drawing.Point(6, 59)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(49, 14)
        Me.Label35.TabIndex = 25
        Me.Label35.Text = "直径DN"
        '
        'TextBoxSheBeiFaLanZhiJing
        '
        Me.TextBoxSheBeiFaLanZhiJing.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxSheBeiFaLanZhiJing.Location = New System.Drawing.Point(60, 52)
        Me.TextBoxSheBeiFaLanZhiJing.Name = "TextBoxSheBeiFaLanZhiJing"
        Me.TextBoxSheBeiFaLanZhiJing.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxSheBeiFaLanZhiJing.TabIndex = 24
        '
        'ButtonSheBeiFaLanTianJia
        '
        Me.ButtonSheBeiFaLanTianJia.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonSheBeiFaLanTianJia.Location = New System.Drawing.Point(54, 133)
        Me.ButtonSheBeiFaLanTianJia.Name = "ButtonSheBeiFaLanTianJia"
        Me.ButtonSheBeiFaLanTianJia.Size = New System.Drawing.Size(58, 24)
        Me.ButtonSheBeiFaLanTianJia.TabIndex = 22
        Me.ButtonSheBeiFaLanTianJia.Text = "添加→"
        Me.ButtonSheBeiFaLanTianJia.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label32.Location = New System.Drawing.Point(15, 85)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(35, 14)
        Me.Label32.TabIndex = 16
        Me.Label32.Text = "质量"
        '
        'ComboBoxSheBeiFaLan
        '
        Me.ComboBoxSheBeiFaLan.AutoCompleteCustomSource.AddRange(New String() {"0.6MPa", "1.0MPa", "1.6MPa", "2.5MPa", "4.0MPa", "6.4MPa"})
        Me.ComboBoxSheBeiFaLan.FormattingEnabled = True
        Me.ComboBoxSheBeiFaLan.Items.AddRange(New Object() {"0.6MPa", "1.0MPa", "1.6MPa", "2.5MPa", "4.0MPa", "6.4MPa"})
        Me.ComboBoxSheBeiFaLan.Location = New System.Drawing.Point(11, 22)
        Me.ComboBoxSheBeiFaLan.Name = "ComboBoxSheBeiFaLan"
        Me.ComboBoxSheBeiFaLan.Size = New System.Drawing.Size(101, 22)
        Me.ComboBoxSheBeiFaLan.TabIndex = 15
        Me.ComboBoxSheBeiFaLan.Text = "压力等级"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label31.Location = New System.Drawing.Point(15, 112)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(35, 14)
        Me.Label31.TabIndex = 12
        Me.Label31.Text = "说明"
        '
        'TextBoxSheBeiFaLanJieGuo
        '
        Me.TextBoxSheBeiFaLanJieGuo.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxSheBeiFaLanJieGuo.Location = New System.Drawing.Point(59, 79)
        Me.TextBoxSheBeiFaLanJieGuo.Name = "TextBoxSheBeiFaLanJieGuo"
        Me.TextBoxSheBeiFaLanJieGuo.Size = New System.Drawing.Size(53, 21)
        Me.TextBoxSheBeiFaLanJieGuo.TabIndex = 13
        '
        'TextBoxSheBeiFaLanShuoMing
        '
        Me.TextBoxSheBeiFaLanShuoMing.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxSheBeiFaLanShuoMing.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBoxSheBeiFaLanShuoMing.Location = New System.Drawing.Point(60, 105)
        Me.TextBoxSheBeiFaLanShuoMing.Name = "TextBoxSheBeiFaLanShuoMing"
        Me.TextBoxSheBeiFaLanShuoMing.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxSheBeiFaLanShuoMing.TabIndex = 11
        Me.TextBoxSheBeiFaLanShuoMing.Text = "设备法兰"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.ComboBoxAnZuo)
        Me.GroupBox8.Controls.Add(Me.Label39)
        Me.GroupBox8.Controls.Add(Me.ButtonAnZuoTianJia)
        Me.GroupBox8.Controls.Add(Me.TextBoxAnZuoZhiJing)
        Me.GroupBox8.Controls.Add(Me.Label37)
        Me.GroupBox8.Controls.Add(Me.Label36)
        Me.GroupBox8.Controls.Add(Me.TextBoxAnZuoShuoMing)
        Me.GroupBox8.Controls.Add(Me.TextBoxAnZuoJieGuo)
        Me.GroupBox8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(432, 509)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(127, 165)
        Me.GroupBox8.TabIndex = 45
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "鞍式支座"
        '
        'ComboBoxAnZuo
        '
        Me.ComboBoxAnZuo.FormattingEnabled = True
        Me.ComboBoxAnZuo.Items.AddRange(New Object() {"轻型 A   120°", "重型 BⅠ 120°", "重型 BⅡ 150°", "重型 BⅢ 120°", "重型 BⅣ 120°", "重型 BⅤ 120°"})
        Me.ComboBoxAnZuo.Location = New System.Drawing.Point(12, 22)
        Me.ComboBoxAnZuo.Name = "ComboBoxAnZuo"
        Me.ComboBoxAnZuo.Size = New System.Drawing.Size(103, 22)
        Me.ComboBoxAnZuo.TabIndex = 26
        Me.ComboBoxAnZuo.Text = "型式"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label39.Location = New System.Drawing.Point(9, 58)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(49, 14)
        Me.Label39.TabIndex = 27
        Me.Label39.Text = "直径DN"
        '
        'ButtonAnZuoTianJia
        '
        Me.ButtonAnZuoTianJia.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonAnZuoTianJia.Location = New System.Drawing.Point(58, 131)
        Me.ButtonAnZuoTianJia.Name = "ButtonAnZuoTianJia"
        Me.ButtonAnZuoTianJia.Size = New System.Drawing.Size(58, 26)
        Me.ButtonAnZuoTianJia.TabIndex = 17
        Me.ButtonAnZuoTianJia.Text = "添加→"
        Me.ButtonAnZuoTianJia.UseVisualStyleBackColor = True
        '
        'TextBoxAnZuoZhiJing
        '
        Me.TextBoxAnZuoZhiJing.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxAnZuoZhiJing.Location = New System.Drawing.Point(64, 52)
        Me.TextBoxAnZuoZhiJing.Name = "TextBoxAnZuoZhiJing"
        Me.TextBoxAnZuoZhiJing.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxAnZuoZhiJing.TabIndex = 26
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label37.Location = New System.Drawing.Point(13, 81)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(35, 14)
        Me.Label37.TabIndex = 26
        Me.Label37.Text = "质量"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label36.Location = New System.Drawing.Point(13, 105)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(35, 14)
        Me.Label36.TabIndex = 12
        Me.Label36.Text = "说明"
        '
        'TextBoxAnZuoShuoMing
        '
        Me.TextBoxAnZuoShuoMing.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxAnZuoShuoMing.Location = New System.Drawing.Point(63, 105)
        Me.TextBoxAnZuoShuoMing.Name = "TextBoxAnZuoShuoMing"
        Me.TextBoxAnZuoShuoMing.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxAnZuoShuoMing.TabIndex = 11
        Me.TextBoxAnZuoShuoMing.Text = "鞍座"
        '
        'TextBoxAnZuoJieGuo
        '
        Me.TextBoxAnZuoJieGuo.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxAnZuoJieGuo.Location = New System.Drawing.Point(63, 78)
        Me.TextBoxAnZuoJieGuo.Name = "TextBoxAnZuoJieGuo"
        Me.TextBoxAnZuoJieGuo.Size = New System.Drawing.Size(53, 21)
        Me.TextBoxAnZuoJieGuo.TabIndex = 13
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label72)
        Me.GroupBox9.Controls.Add(Me.Label43)
        Me.GroupBox9.Controls.Add(Me.Label77)
        Me.GroupBox9.Controls.Add(Me.TextBoxZhiLiuBanXiShu)
        Me.GroupBox9.Controls.Add(Me.ButtonZheLiuBanXiangSuan)
        Me.GroupBox9.Controls.Add(Me.Label44)
        Me.GroupBox9.Controls.Add(Me.TextBoxZhiLiuBanBanShu)
        Me.GroupBox9.Controls.Add(Me.ButtonZhiLiuBanTianJia)
        Me.GroupBox9.Controls.Add(Me.TextBoxZhiLiuBanJieGuo)
        Me.GroupBox9.Controls.Add(Me.Label41)
        Me.GroupBox9.Controls.Add(Me.TextBoxZhiLiuBanShuoMing)
        Me.GroupBox9.Controls.Add(Me.Label42)
        Me.GroupBox9.Controls.Add(Me.TextBoxZhiLiuBanZhiJing)
        Me.GroupBox9.Controls.Add(Me.ButtonZhiLiuBanDengYu)
        Me.GroupBox9.Controls.Add(Me.TextBoxZhiLiuBanHouDu)
        Me.GroupBox9.Controls.Add(Me.TextBoxZhiLiuBanMiDu)
        Me.GroupBox9.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(570, 252)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(127, 246)
        Me.GroupBox9.TabIndex = 43
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "折流板"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label43.Location = New System.Drawing.Point(9, 140)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(49, 14)
        Me.Label43.TabIndex = 34
        Me.Label43.Text = "×系数"
        '
        'TextBoxZhiLiuBanXiShu
        '
        Me.TextBoxZhiLiuBanXiShu.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxZhiLiuBanXiShu.Location = New System.Drawing.Point(64, 134)
        Me.TextBoxZhiLiuBanXiShu.Name = "TextBoxZhiLiuBanXiShu"
        Me.TextBoxZhiLiuBanXiShu.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxZhiLiuBanXiShu.TabIndex = 33
        Me.TextBoxZhiLiuBanXiShu.Text = "0.8"
        '
        'ButtonZheLiuBanXiangSuan
        '
        Me.ButtonZheLiuBanXiangSuan.Location = New System.Drawing.Point(8, 215)
        Me.ButtonZheLiuBanXiangSuan.Name = "ButtonZheLiuBanXiangSuan"
        Me.ButtonZheLiuBanXiangSuan.Size = New System.Drawing.Size(45, 24)
        Me.ButtonZheLiuBanXiangSuan.TabIndex = 31
        Me.ButtonZheLiuBanXiangSuan.Text = "详算"
        Me.ButtonZheLiuBanXiangSuan.UseVisualStyleBackColor = True
        Me.ButtonZheLiuBanXiangSuan.Visible = False
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label44.Location = New System.Drawing.Point(12, 110)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(42, 14)
        Me.Label44.TabIndex = 23
        Me.Label44.Text = "板数n"
        '
        'TextBoxZhiLiuBanBanShu
        '
        Me.TextBoxZhiLiuBanBanShu.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxZhiLiuBanBanShu.Location = New System.Drawing.Point(65, 103)
        Me.TextBoxZhiLiuBanBanShu.Name = "TextBoxZhiLiuBanBanShu"
        Me.TextBoxZhiLiuBanBanShu.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxZhiLiuBanBanShu.TabIndex = 22
        '
        'ButtonZhiLiuBanTianJia
        '
        Me.ButtonZhiLiuBanTianJia.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonZhiLiuBanTianJia.Location = New System.Drawing.Point(59, 213)
        Me.ButtonZhiLiuBanTianJia.Name = "ButtonZhiLiuBanTianJia"
        Me.ButtonZhiLiuBanTianJia.Size = New System.Drawing.Size(58, 26)
        Me.ButtonZhiLiuBanTianJia.TabIndex = 20
        Me.ButtonZhiLiuBanTianJia.Text = "添加→"
        Me.ButtonZhiLiuBanTianJia.UseVisualStyleBackColor = True
        '
        'TextBoxZhiLiuBanJieGuo
        '
        Me.TextBoxZhiLiuBanJieGuo.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxZhiLiuBanJieGuo.Location = New System.Drawing.Point(64, 186)
        Me.TextBoxZhiLiuBanJieGuo.Name = "TextBoxZhiLiuBanJieGuo"
        Me.TextBoxZhiLiuBanJieGuo.Size = New System.Drawing.Size(53, 21)
        Me.TextBoxZhiLiuBanJieGuo.TabIndex = 13
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label41.Location = New System.Drawing.Point(20, 166)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(35, 14)
        Me.Label41.TabIndex = 12
        Me.Label41.Text = "说明"
        '
        'TextBoxZhiLiuBanShuoMing
        '
        Me.TextBoxZhiLiuBanShuoMing.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxZhiLiuBanShuoMing.Location = New System.Drawing.Point(65, 161)
        Me.TextBoxZhiLiuBanShuoMing.Name = "TextBoxZhiLiuBanShuoMing"
        Me.TextBoxZhiLiuBanShuoMing.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxZhiLiuBanShuoMing.TabIndex = 11
        Me.TextBoxZhiLiuBanShuoMing.Text = "折流板"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label42.Location = New System.Drawing.Point(12, 83)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(49, 14)
        Me.Label42.TabIndex = 10
        Me.Label42.Text = "密度ρ"
        '
        'TextBoxZhiLiuBanZhiJing
        '
        Me.TextBoxZhiLiuBanZhiJing.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxZhiLiuBanZhiJing.Location = New System.Drawing.Point(65, 20)
        Me.TextBoxZhiLiuBanZhiJing.Name = "TextBoxZhiLiuBanZhiJing"
        Me.TextBoxZhiLiuBanZhiJing.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxZhiLiuBanZhiJing.TabIndex = 2
        '
        'ButtonZhiLiuBanDengYu
        '
        Me.ButtonZhiLiuBanDengYu.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonZhiLiuBanDengYu.Location = New System.Drawing.Point(5, 189)
        Me.ButtonZhiLiuBanDengYu.Name = "ButtonZhiLiuBanDengYu"
        Me.ButtonZhiLiuBanDengYu.Size = New System.Drawing.Size(50, 21)
        Me.ButtonZhiLiuBanDengYu.TabIndex = 9
        Me.ButtonZhiLiuBanDengYu.Text = "质量="
        Me.ButtonZhiLiuBanDengYu.UseVisualStyleBackColor = True
        '
        'TextBoxZhiLiuBanHouDu
        '
        Me.TextBoxZhiLiuBanHouDu.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxZhiLiuBanHouDu.Location = New System.Drawing.Point(65, 48)
        Me.TextBoxZhiLiuBanHouDu.Name = "TextBoxZhiLiuBanHouDu"
        Me.TextBoxZhiLiuBanHouDu.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxZhiLiuBanHouDu.TabIndex = 3
        '
        'TextBoxZhiLiuBanMiDu
        '
        Me.TextBoxZhiLiuBanMiDu.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxZhiLiuBanMiDu.Location = New System.Drawing.Point(65, 76)
        Me.TextBoxZhiLiuBanMiDu.Name = "TextBoxZhiLiuBanMiDu"
        Me.TextBoxZhiLiuBanMiDu.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxZhiLiuBanMiDu.TabIndex = 5
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.ButtonHuanReGuanTianJia)
        Me.GroupBox10.Controls.Add(Me.Label62)
        Me.GroupBox10.Controls.Add(Me.TextBoxHuanReGuanGuanShu)
        Me.GroupBox10.Controls.Add(Me.TextBoxHuanReGuanJieGuo)
        Me.GroupBox10.Controls.Add(Me.Label46)
        Me.GroupBox10.Controls.Add(Me.TextBoxHuanReGuanShuoMing)
        Me.GroupBox10.Controls.Add(Me.Label47)
        Me.GroupBox10.Controls.Add(Me.TextBoxHuanReGuanWaiJing)
        Me.GroupBox10.Controls.Add(Me.ButtonHuanReGuanDengYu)
        Me.GroupBox10.Controls.Add(Me.TextBoxHuanReGuanHouDu)
        Me.GroupBox10.Controls.Add(Me.Label48)
        Me.GroupBox10.Controls.Add(Me.TextBoxHuanReGuanGuanChang)
        Me.GroupBox10.Controls.Add(Me.Label49)
        Me.GroupBox10.Controls.Add(Me.TextBoxHuanReGuanMiDu)
        Me.GroupBox10.Controls.Add(Me.Label50)
        Me.GroupBox10.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(427, 252)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(127, 246)
        Me.GroupBox10.TabIndex = 41
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "换热管"
        '
        'ButtonHuanReGuanTianJia
        '
        Me.ButtonHuanReGuanTianJia.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonHuanReGuanTianJia.Location = New System.Drawing.Point(64, 213)
        Me.ButtonHuanReGuanTianJia.Name = "ButtonHuanReGuanTianJia"
        Me.ButtonHuanReGuanTianJia.Size = New System.Drawing.Size(58, 26)
        Me.ButtonHuanReGuanTianJia.TabIndex = 18
        Me.ButtonHuanReGuanTianJia.Text = "添加→"
        Me.ButtonHuanReGuanTianJia.UseVisualStyleBackColor = True
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label62.Location = New System.Drawing.Point(18, 136)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(42, 14)
        Me.Label62.TabIndex = 15
        Me.Label62.Text = "管数n"
        '
        'TextBoxHuanReGuanGuanShu
        '
        Me.TextBoxHuanReGuanGuanShu.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxHuanReGuanGuanShu.Location = New System.Drawing.Point(69, 130)
        Me.TextBoxHuanReGuanGuanShu.Name = "TextBoxHuanReGuanGuanShu"
        Me.TextBoxHuanReGuanGuanShu.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxHuanReGuanGuanShu.TabIndex = 14
        '
        'TextBoxHuanReGuanJieGuo
        '
        Me.TextBoxHuanReGuanJieGuo.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxHuanReGuanJieGuo.Location = New System.Drawing.Point(68, 187)
        Me.TextBoxHuanReGuanJieGuo.Name = "TextBoxHuanReGuanJieGuo"
        Me.TextBoxHuanReGuanJieGuo.Size = New System.Drawing.Size(53, 21)
        Me.TextBoxHuanReGuanJieGuo.TabIndex = 13
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label46.Location = New System.Drawing.Point(24, 167)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(35, 14)
        Me.Label46.TabIndex = 12
        Me.Label46.Text = "说明"
        '
        'TextBoxHuanReGuanShuoMing
        '
        Me.TextBoxHuanReGuanShuoMing.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxHuanReGuanShuoMing.Location = New System.Drawing.Point(69, 160)
        Me.TextBoxHuanReGuanShuoMing.Name = "TextBoxHuanReGuanShuoMing"
        Me.TextBoxHuanReGuanShuoMing.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxHuanReGuanShuoMing.TabIndex = 11
        Me.TextBoxHuanReGuanShuoMing.Text = "换热管"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label47.Location = New System.Drawing.Point(18, 102)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(49, 14)
        Me.Label47.TabIndex = 10
        Me.Label47.Text = "密度ρ"
        '
        'TextBoxHuanReGuanWaiJing
        '
        Me.TextBoxHuanReGuanWaiJing.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxHuanReGuanWaiJing.Location = New System.Drawing.Point(69, 16)
        Me.TextBoxHuanReGuanWaiJing.Name = "TextBoxHuanReGuanWaiJing"
        Me.TextBoxHuanReGuanWaiJing.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxHuanReGuanWaiJing.TabIndex = 2
        '
        'ButtonHuanReGuanDengYu
        '
        Me.ButtonHuanReGuanDengYu.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonHuanReGuanDengYu.Location = New System.Drawing.Point(9, 190)
        Me.ButtonHuanReGuanDengYu.Name = "ButtonHuanReGuanDengYu"
        Me.ButtonHuanReGuanDengYu.Size = New System.Drawing.Size(50, 21)
        Me.ButtonHuanReGuanDengYu.TabIndex = 9
        Me.ButtonHuanReGuanDengYu.Text = "质量="
        Me.ButtonHuanReGuanDengYu.UseVisualStyleBackColor = True
        '
        'TextBoxHuanReGuanHouDu
        '
        Me.TextBoxHuanReGuanHouDu.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxHuanReGuanHouDu.Location = New System.Drawing.Point(69, 44)
        Me.TextBoxHuanReGuanHouDu.Name = "TextBoxHuanReGuanHouDu"
        Me.TextBoxHuanReGuanHouDu.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxHuanReGuanHouDu.TabIndex = 3
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label48.Location = New System.Drawing.Point(18, 75)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(42, 14)
        Me.Label48.TabIndex = 8
        Me.Label48.Text = "管长l"
        '
        'TextBoxHuanReGuanGuanChang
        '
        Me.TextBoxHuanReGuanGuanChang.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxHuanReGuanGuanChang.Location = New System.Drawing.Point(68, 72)
        Me.TextBoxHuanReGuanGuanChang.Name = "TextBoxHuanReGuanGuanChang"
        Me.TextBoxHuanReGuanGuanChang.Size = New System.Drawing.Size(53, 21)
        Me.TextBoxHuanReGuanGuanChang.TabIndex = 4
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label49.Location = New System.Drawing.Point(18, 47)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(49, 14)
        Me.Label49.TabIndex = 7
        Me.Label49.Text = "厚度δ"
        '
        'TextBoxHuanReGuanMiDu
        '
        Me.TextBoxHuanReGuanMiDu.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxHuanReGuanMiDu.Location = New System.Drawing.Point(69, 99)
        Me.TextBoxHuanReGuanMiDu.Name = "TextBoxHuanReGuanMiDu"
        Me.TextBoxHuanReGuanMiDu.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxHuanReGuanMiDu.TabIndex = 5
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label50.Location = New System.Drawing.Point(18, 20)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(42, 14)
        Me.Label50.TabIndex = 6
        Me.Label50.Text = "外径D"
        '
        'DataGridViewGuZhong
        '
        Me.DataGridViewGuZhong.AllowUserToAddRows = False
        Me.DataGridViewGuZhong.AllowUserToDeleteRows = False
        Me.DataGridViewGuZhong.AllowUserToResizeRows = False
        Me.DataGridViewGuZhong.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.DataGridViewGuZhong.BackgroundColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DataGridViewGuZhong.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridViewGuZhong.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Transparent
        DataGridViewCellStyle1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.MenuHighlight
        DataGridViewCellStyle1.Format = "N1"
        DataGridViewCellStyle1.NullValue = Nothing
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewGuZhong.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewGuZhong.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewGuZhong.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewGuZhong.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewGuZhong.GridColor = System.Drawing.SystemColors.InactiveCaption
        Me.DataGridViewGuZhong.Location = New System.Drawing.Point(12, 269)
        Me.DataGridViewGuZhong.MultiSelect = False
        Me.DataGridViewGuZhong.Name = "DataGridViewGuZhong"
        Me.DataGridViewGuZhong.ReadOnly = True
        Me.DataGridViewGuZhong.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.DataGridViewGuZhong.RowHeadersVisible = False
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataGridViewGuZhong.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewGuZhong.RowTemplate.Height = 23
        Me.DataGridViewGuZhong.ShowEditingIcon = False
        Me.DataGridViewGuZhong.Size = New System.Drawing.Size(266, 405)
        Me.DataGridViewGuZhong.TabIndex = 47
        '
        'LabelDGShuoMing
        '
        Me.LabelDGShuoMing.AutoSize = True
        Me.LabelDGShuoMing.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LabelDGShuoMing.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.LabelDGShuoMing.Location = New System.Drawing.Point(14, 252)
        Me.LabelDGShuoMing.Name = "LabelDGShuoMing"
        Me.LabelDGShuoMing.Size = New System.Drawing.Size(245, 14)
        Me.LabelDGShuoMing.TabIndex = 15
        Me.LabelDGShuoMing.Text = "下表数据点中数字即可填充到对应位置"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label66)
        Me.GroupBox11.Controls.Add(Me.TextBoxGongChengChiCun)
        Me.GroupBox11.Controls.Add(Me.Label65)
        Me.GroupBox11.Controls.Add(Me.TextBoxSheJiWenDu)
        Me.GroupBox11.Controls.Add(Me.Label33)
        Me.GroupBox11.Controls.Add(Me.TextBoxSheJiYaLi)
        Me.GroupBox11.Controls.Add(Me.Label34)
        Me.GroupBox11.Controls.Add(Me.TextBoxXiangMuMingCheng)
        Me.GroupBox11.Controls.Add(Me.TextBoxZhuXiangMingCheng)
        Me.GroupBox11.Controls.Add(Me.Label45)
        Me.GroupBox11.Controls.Add(Me.TextBoxSheBeiMingCheng)
        Me.GroupBox11.Controls.Add(Me.Label63)
        Me.GroupBox11.Controls.Add(Me.TextBoxSheBeiWeiHao)
        Me.GroupBox11.Controls.Add(Me.Label64)
        Me.GroupBox11.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(127, 219)
        Me.GroupBox11.TabIndex = 16
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "设备基本信息"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label66.Location = New System.Drawing.Point(5, 191)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(63, 14)
        Me.Label66.TabIndex = 16
        Me.Label66.Text = "公称尺寸"
        '
        'TextBoxGongChengChiCun
        '
        Me.TextBoxGongChengChiCun.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxGongChengChiCun.Location = New System.Drawing.Point(68, 187)
        Me.TextBoxGongChengChiCun.Name = "TextBoxGongChengChiCun"
        Me.TextBoxGongChengChiCun.Size = New System.Drawing.Size(53, 21)
        Me.TextBoxGongChengChiCun.TabIndex = 7
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label65.Location = New System.Drawing.Point(4, 163)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(63, 14)
        Me.Label65.TabIndex = 14
        Me.Label65.Text = "设计温度"
        '
        'TextBoxSheJiWenDu
        '
        Me.TextBoxSheJiWenDu.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxSheJiWenDu.Location = New System.Drawing.Point(68, 160)
        Me.TextBoxSheJiWenDu.Name = "TextBoxSheJiWenDu"
        Me.TextBoxSheJiWenDu.Size = New System.Drawing.Size(53, 21)
        Me.TextBoxSheJiWenDu.TabIndex = 6
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label33.Location = New System.Drawing.Point(3, 136)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(63, 14)
        Me.Label33.TabIndex = 12
        Me.Label33.Text = "设计压力"
        '
        'TextBoxSheJiYaLi
        '
        Me.TextBoxSheJiYaLi.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxSheJiYaLi.Location = New System.Drawing.Point(68, 133)
        Me.TextBoxSheJiYaLi.Name = "TextBoxSheJiYaLi"
        Me.TextBoxSheJiYaLi.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxSheJiYaLi.TabIndex = 5
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label34.Location = New System.Drawing.Point(2, 110)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(63, 14)
        Me.Label34.TabIndex = 10
        Me.Label34.Text = "设备位号"
        '
        'TextBoxXiangMuMingCheng
        '
        Me.TextBoxXiangMuMingCheng.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxXiangMuMingCheng.Location = New System.Drawing.Point(68, 23)
        Me.TextBoxXiangMuMingCheng.Name = "TextBoxXiangMuMingCheng"
        Me.TextBoxXiangMuMingCheng.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxXiangMuMingCheng.TabIndex = 1
        '
        'TextBoxZhuXiangMingCheng
        '
        Me.TextBoxZhuXiangMingCheng.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxZhuXiangMingCheng.Location = New System.Drawing.Point(68, 51)
        Me.TextBoxZhuXiangMingCheng.Name = "TextBoxZhuXiangMingCheng"
        Me.TextBoxZhuXiangMingCheng.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxZhuXiangMingCheng.TabIndex = 2
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label45.Location = New System.Drawing.Point(2, 83)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(63, 14)
        Me.Label45.TabIndex = 8
        Me.Label45.Text = "设备名称"
        '
        'TextBoxSheBeiMingCheng
        '
        Me.TextBoxSheBeiMingCheng.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxSheBeiMingCheng.Location = New System.Drawing.Point(67, 79)
        Me.TextBoxSheBeiMingCheng.Name = "TextBoxSheBeiMingCheng"
        Me.TextBoxSheBeiMingCheng.Size = New System.Drawing.Size(53, 21)
        Me.TextBoxSheBeiMingCheng.TabIndex = 3
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label63.Location = New System.Drawing.Point(1, 54)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(63, 14)
        Me.Label63.TabIndex = 7
        Me.Label63.Text = "主项名称"
        '
        'TextBoxSheBeiWeiHao
        '
        Me.TextBoxSheBeiWeiHao.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxSheBeiWeiHao.Location = New System.Drawing.Point(68, 106)
        Me.TextBoxSheBeiWeiHao.Name = "TextBoxSheBeiWeiHao"
        Me.TextBoxSheBeiWeiHao.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxSheBeiWeiHao.TabIndex = 4
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label64.Location = New System.Drawing.Point(2, 27)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(63, 14)
        Me.Label64.TabIndex = 6
        Me.Label64.Text = "项目名称"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label38.Location = New System.Drawing.Point(860, 252)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(119, 14)
        Me.Label38.TabIndex = 48
        Me.Label38.Text = "单项部件质量列表"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.ButtonQunZuoXiangSuan)
        Me.GroupBox12.Controls.Add(Me.Label60)
        Me.GroupBox12.Controls.Add(Me.ButtonQunZuoTianJia)
        Me.GroupBox12.Controls.Add(Me.TextBoxQunZuoXiShu)
        Me.GroupBox12.Controls.Add(Me.TextBoxQunZuoJieGuo)
        Me.GroupBox12.Controls.Add(Me.Label40)
        Me.GroupBox12.Controls.Add(Me.TextBoxQunZuoShuoMing)
        Me.GroupBox12.Controls.Add(Me.Label56)
        Me.GroupBox12.Controls.Add(Me.TextBoxQunZuoNeiJing)
        Me.GroupBox12.Controls.Add(Me.ButtonQunZuoDengYu)
        Me.GroupBox12.Controls.Add(Me.TextBoxQunZuoHouDu)
        Me.GroupBox12.Controls.Add(Me.Label57)
        Me.GroupBox12.Controls.Add(Me.TextBoxQunZuoGaoDu)
        Me.GroupBox12.Controls.Add(Me.Label58)
        Me.GroupBox12.Controls.Add(Me.TextBoxQunZuoMiDu)
        Me.GroupBox12.Controls.Add(Me.Label59)
        Me.GroupBox12.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox12.Location = New System.Drawing.Point(714, 252)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(127, 246)
        Me.GroupBox12.TabIndex = 34
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "裙座"
        '
        'ButtonQunZuoXiangSuan
        '
        Me.ButtonQunZuoXiangSuan.Location = New System.Drawing.Point(7, 213)
        Me.ButtonQunZuoXiangSuan.Name = "ButtonQunZuoXiangSuan"
        Me.ButtonQunZuoXiangSuan.Size = New System.Drawing.Size(45, 24)
        Me.ButtonQunZuoXiangSuan.TabIndex = 32
        Me.ButtonQunZuoXiangSuan.Text = "详算"
        Me.ButtonQunZuoXiangSuan.UseVisualStyleBackColor = True
        Me.ButtonQunZuoXiangSuan.Visible = False
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label60.Location = New System.Drawing.Point(10, 136)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(49, 14)
        Me.Label60.TabIndex = 29
        Me.Label60.Text = "×系数"
        '
        'ButtonQunZuoTianJia
        '
        Me.ButtonQunZuoTianJia.AllowDrop = True
        Me.ButtonQunZuoTianJia.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonQunZuoTianJia.Location = New System.Drawing.Point(58, 213)
        Me.ButtonQunZuoTianJia.Name = "ButtonQunZuoTianJia"
        Me.ButtonQunZuoTianJia.Size = New System.Drawing.Size(58, 26)
        Me.ButtonQunZuoTianJia.TabIndex = 20
        Me.ButtonQunZuoTianJia.Text = "添加→"
        Me.ButtonQunZuoTianJia.UseVisualStyleBackColor = True
        '
        'TextBoxQunZuoXiShu
        '
        Me.TextBoxQunZuoXiShu.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxQunZuoXiShu.Location = New System.Drawing.Point(65, 130)
        Me.TextBoxQunZuoXiShu.Name = "TextBoxQunZuoXiShu"
        Me.TextBoxQunZuoXiShu.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxQunZuoXiShu.TabIndex = 28
        Me.TextBoxQunZuoXiShu.Text = "1.5"
        '
        'TextBoxQunZuoJieGuo
        '
        Me.TextBoxQunZuoJieGuo.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxQunZuoJieGuo.Location = New System.Drawing.Point(63, 186)
        Me.TextBoxQunZuoJieGuo.Name = "TextBoxQunZuoJieGuo"
        Me.TextBoxQunZuoJieGuo.Size = New System.Drawing.Size(53, 21)
        Me.TextBoxQunZuoJieGuo.TabIndex = 13
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label40.Location = New System.Drawing.Point(23, 161)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(35, 14)
        Me.Label40.TabIndex = 12
        Me.Label40.Text = "说明"
        '
        'TextBoxQunZuoShuoMing
        '
        Me.TextBoxQunZuoShuoMing.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxQunZuoShuoMing.Location = New System.Drawing.Point(64, 159)
        Me.TextBoxQunZuoShuoMing.Name = "TextBoxQunZuoShuoMing"
        Me.TextBoxQunZuoShuoMing.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxQunZuoShuoMing.TabIndex = 11
        Me.TextBoxQunZuoShuoMing.Text = "裙座"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label56.Location = New System.Drawing.Point(13, 110)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(49, 14)
        Me.Label56.TabIndex = 10
        Me.Label56.Text = "密度ρ"
        '
        'TextBoxQunZuoNeiJing
        '
        Me.TextBoxQunZuoNeiJing.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxQunZuoNeiJing.Location = New System.Drawing.Point(65, 20)
        Me.TextBoxQunZuoNeiJing.Name = "TextBoxQunZuoNeiJing"
        Me.TextBoxQunZuoNeiJing.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxQunZuoNeiJing.TabIndex = 2
        '
        'ButtonQunZuoDengYu
        '
        Me.ButtonQunZuoDengYu.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonQunZuoDengYu.Location = New System.Drawing.Point(4, 185)
        Me.ButtonQunZuoDengYu.Name = "ButtonQunZuoDengYu"
        Me.ButtonQunZuoDengYu.Size = New System.Drawing.Size(50, 21)
        Me.ButtonQunZuoDengYu.TabIndex = 9
        Me.ButtonQunZuoDengYu.Text = "质量="
        Me.ButtonQunZuoDengYu.UseVisualStyleBackColor = True
        '
        'TextBoxQunZuoHouDu
        '
        Me.TextBoxQunZuoHouDu.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxQunZuoHouDu.Location = New System.Drawing.Point(65, 48)
        Me.TextBoxQunZuoHouDu.Name = "TextBoxQunZuoHouDu"
        Me.TextBoxQunZuoHouDu.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxQunZuoHouDu.TabIndex = 3
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label57.Location = New System.Drawing.Point(13, 83)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(42, 14)
        Me.Label57.TabIndex = 8
        Me.Label57.Text = "高度h"
        '
        'TextBoxQunZuoGaoDu
        '
        Me.TextBoxQunZuoGaoDu.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxQunZuoGaoDu.Location = New System.Drawing.Point(64, 76)
        Me.TextBoxQunZuoGaoDu.Name = "TextBoxQunZuoGaoDu"
        Me.TextBoxQunZuoGaoDu.Size = New System.Drawing.Size(53, 21)
        Me.TextBoxQunZuoGaoDu.TabIndex = 4
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label58.Location = New System.Drawing.Point(13, 52)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(49, 14)
        Me.Label58.TabIndex = 7
        Me.Label58.Text = "厚度δ"
        '
        'TextBoxQunZuoMiDu
        '
        Me.TextBoxQunZuoMiDu.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxQunZuoMiDu.Location = New System.Drawing.Point(65, 103)
        Me.TextBoxQunZuoMiDu.Name = "TextBoxQunZuoMiDu"
        Me.TextBoxQunZuoMiDu.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxQunZuoMiDu.TabIndex = 5
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label59.Location = New System.Drawing.Point(14, 24)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(42, 14)
        Me.Label59.TabIndex = 6
        Me.Label59.Text = "内径D"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.ComboBoxZhiTui)
        Me.GroupBox13.Controls.Add(Me.Label67)
        Me.GroupBox13.Controls.Add(Me.ButtonTuiZuoTianJia)
        Me.GroupBox13.Controls.Add(Me.TextBoxTuiZuoZhiJing)
        Me.GroupBox13.Controls.Add(Me.Label68)
        Me.GroupBox13.Controls.Add(Me.Label69)
        Me.GroupBox13.Controls.Add(Me.TextBoxTuiZuoShuoMing)
        Me.GroupBox13.Controls.Add(Me.TextBoxTuiZuoJieGuo)
        Me.GroupBox13.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox13.Location = New System.Drawing.Point(570, 509)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(127, 165)
        Me.GroupBox13.TabIndex = 46
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "腿式支座"
        '
        'ComboBoxZhiTui
        '
        Me.ComboBoxZhiTui.FormattingEnabled = True
        Me.ComboBoxZhiTui.Items.AddRange(New Object() {"角钢支柱A/AN", "钢管支柱B/BN", "H型钢支柱C/CN"})
        Me.ComboBoxZhiTui.Location = New System.Drawing.Point(12, 19)
        Me.ComboBoxZhiTui.Name = "ComboBoxZhiTui"
        Me.ComboBoxZhiTui.Size = New System.Drawing.Size(105, 22)
        Me.ComboBoxZhiTui.TabIndex = 28
        Me.ComboBoxZhiTui.Text = "型式"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label67.Location = New System.Drawing.Point(6, 58)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(49, 14)
        Me.Label67.TabIndex = 27
        Me.Label67.Text = "直径DN"
        '
        'ButtonTuiZuoTianJia
        '
        Me.ButtonTuiZuoTianJia.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonTuiZuoTianJia.Location = New System.Drawing.Point(58, 129)
        Me.ButtonTuiZuoTianJia.Name = "ButtonTuiZuoTianJia"
        Me.ButtonTuiZuoTianJia.Size = New System.Drawing.Size(58, 26)
        Me.ButtonTuiZuoTianJia.TabIndex = 17
        Me.ButtonTuiZuoTianJia.Text = "添加→"
        Me.ButtonTuiZuoTianJia.UseVisualStyleBackColor = True
        '
        'TextBoxTuiZuoZhiJing
        '
        Me.TextBoxTuiZuoZhiJing.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxTuiZuoZhiJing.Location = New System.Drawing.Point(64, 51)
        Me.TextBoxTuiZuoZhiJing.Name = "TextBoxTuiZuoZhiJing"
        Me.TextBoxTuiZuoZhiJing.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxTuiZuoZhiJing.TabIndex = 26
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label68.Location = New System.Drawing.Point(12, 81)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(35, 14)
        Me.Label68.TabIndex = 26
        Me.Label68.Text = "质量"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label69.Location = New System.Drawing.Point(12, 107)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(35, 14)
        Me.Label69.TabIndex = 12
        Me.Label69.Text = "说明"
        '
        'TextBoxTuiZuoShuoMing
        '
        Me.TextBoxTuiZuoShuoMing.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxTuiZuoShuoMing.Location = New System.Drawing.Point(64, 102)
        Me.TextBoxTuiZuoShuoMing.Name = "TextBoxTuiZuoShuoMing"
        Me.TextBoxTuiZuoShuoMing.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxTuiZuoShuoMing.TabIndex = 11
        Me.TextBoxTuiZuoShuoMing.Text = "腿座"
        '
        'TextBoxTuiZuoJieGuo
        '
        Me.TextBoxTuiZuoJieGuo.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxTuiZuoJieGuo.Location = New System.Drawing.Point(63, 76)
        Me.TextBoxTuiZuoJieGuo.Name = "TextBoxTuiZuoJieGuo"
        Me.TextBoxTuiZuoJieGuo.Size = New System.Drawing.Size(53, 21)
        Me.TextBoxTuiZuoJieGuo.TabIndex = 13
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Label70)
        Me.GroupBox14.Controls.Add(Me.ButtonQiTaTianJia)
        Me.GroupBox14.Controls.Add(Me.TextBoxQiTaShuoMing)
        Me.GroupBox14.Controls.Add(Me.Label71)
        Me.GroupBox14.Controls.Add(Me.TextBoxQiTaJieGuo)
        Me.GroupBox14.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox14.Location = New System.Drawing.Point(714, 509)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(127, 165)
        Me.GroupBox14.TabIndex = 47
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "其它附加量"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label70.Location = New System.Drawing.Point(19, 52)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(35, 14)
        Me.Label70.TabIndex = 27
        Me.Label70.Text = "说明"
        '
        'ButtonQiTaTianJia
        '
        Me.ButtonQiTaTianJia.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonQiTaTianJia.Location = New System.Drawing.Point(58, 75)
        Me.ButtonQiTaTianJia.Name = "ButtonQiTaTianJia"
        Me.ButtonQiTaTianJia.Size = New System.Drawing.Size(58, 26)
        Me.ButtonQiTaTianJia.TabIndex = 17
        Me.ButtonQiTaTianJia.Text = "添加→"
        Me.ButtonQiTaTianJia.UseVisualStyleBackColor = True
        '
        'TextBoxQiTaShuoMing
        '
        Me.TextBoxQiTaShuoMing.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxQiTaShuoMing.Location = New System.Drawing.Point(64, 47)
        Me.TextBoxQiTaShuoMing.Name = "TextBoxQiTaShuoMing"
        Me.TextBoxQiTaShuoMing.Size = New System.Drawing.Size(52, 21)
        Me.TextBoxQiTaShuoMing.TabIndex = 26
        Me.TextBoxQiTaShuoMing.Text = "其它"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label71.Location = New System.Drawing.Point(19, 26)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(35, 14)
        Me.Label71.TabIndex = 26
        Me.Label71.Text = "质量"
        '
        'TextBoxQiTaJieGuo
        '
        Me.TextBoxQiTaJieGuo.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxQiTaJieGuo.Location = New System.Drawing.Point(63, 20)
        Me.TextBoxQiTaJieGuo.Name = "TextBoxQiTaJieGuo"
        Me.TextBoxQiTaJieGuo.Size = New System.Drawing.Size(53, 21)
        Me.TextBoxQiTaJieGuo.TabIndex = 13
        '
        'ButtonCleanTextbox
        '
        Me.ButtonCleanTextbox.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonCleanTextbox.ForeColor = System.Drawing.Color.Red
        Me.ButtonCleanTextbox.Location = New System.Drawing.Point(952, 646)
        Me.ButtonCleanTextbox.Name = "ButtonCleanTextbox"
        Me.ButtonCleanTextbox.Size = New System.Drawing.Size(45, 26)
        Me.ButtonCleanTextbox.TabIndex = 30
        Me.ButtonCleanTextbox.Text = "清空"
        Me.ButtonCleanTextbox.UseVisualStyleBackColor = True
        '
        'ButtonJiSuanZhongZhong
        '
        Me.ButtonJiSuanZhongZhong.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonJiSuanZhongZhong.Location = New System.Drawing.Point(847, 646)
        Me.ButtonJiSuanZhongZhong.Name = "ButtonJiSuanZhongZhong"
        Me.ButtonJiSuanZhongZhong.Size = New System.Drawing.Size(62, 26)
        Me.ButtonJiSuanZhongZhong.TabIndex = 50
        Me.ButtonJiSuanZhongZhong.Text = "计算书"
        Me.ButtonJiSuanZhongZhong.UseVisualStyleBackColor = True
        '
        'TextBoxqiuhe
        '
        Me.TextBoxqiuhe.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxqiuhe.Location = New System.Drawing.Point(887, 619)
        Me.TextBoxqiuhe.Name = "TextBoxqiuhe"
        Me.TextBoxqiuhe.Size = New System.Drawing.Size(110, 21)
        Me.TextBoxqiuhe.TabIndex = 36
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label75.Location = New System.Drawing.Point(848, 624)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(35, 14)
        Me.Label75.TabIndex = 36
        Me.Label75.Text = "质量"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label76.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label76.Location = New System.Drawing.Point(291, 683)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(602, 14)
        Me.Label76.TabIndex = 51
        Me.Label76.Text = "单位约定：本窗口各值中尺寸单位为毫米mm，密度单位为千克每立方米kg/m³，质量单位千克kg。"
        '
        'ButtonDatagridSize
        '
        Me.ButtonDatagridSize.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonDatagridSize.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.ButtonDatagridSize.Location = New System.Drawing.Point(12, 680)
        Me.ButtonDatagridSize.Name = "ButtonDatagridSize"
        Me.ButtonDatagridSize.Size = New System.Drawing.Size(102, 22)
        Me.ButtonDatagridSize.TabIndex = 52
        Me.ButtonDatagridSize.Text = "放大数据表>>"
        Me.ButtonDatagridSize.UseVisualStyleBackColor = True
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label72.Location = New System.Drawing.Point(15, 54)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(49, 14)
        Me.Label72.TabIndex = 54
        Me.Label72.Text = "厚度δ"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label77.Location = New System.Drawing.Point(16, 23)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(42, 14)
        Me.Label77.TabIndex = 53
        Me.Label77.Text = "直径D"
        '
        '设备估重
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(1009, 706)
        Me.Controls.Add(Me.ButtonDatagridSize)
        Me.Controls.Add(Me.Label76)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.TextBoxqiuhe)
        Me.Controls.Add(Me.ButtonJiSuanZhongZhong)
        Me.Controls.Add(Me.ButtonCleanTextbox)
        Me.Controls.Add(Me.GroupBox14)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.LabelDGShuoMing)
        Me.Controls.Add(Me.DataGridViewGuZhong)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.ListBoxJieGuo)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox13)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1017, 740)
        Me.MinimumSize = New System.Drawing.Size(1017, 740)
        Me.Name = "设备估重"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "化工设备估重"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.DataGridViewGuZhong, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
