<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 主窗体
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(主窗体))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.体积质量计算ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.几何组合ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.固定管板换热器ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.法兰质量ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.厚壁管质量ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.常用计算ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.隔板槽面积AdToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.汽包人孔盖厚度ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.内压筒体封头厚度ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.工具类ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.分类记录求和ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.插值计算ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.压力容器类别判断ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.化工机械词典ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.计算器ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CEDA共享网盘ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.设计数据查询ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JBT47032000长颈对焊法兰ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GB15098材料许用应力ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.帮助ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.推荐CEDA给朋友ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CEDA论坛ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.打开CEDA论坛ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.给我们邮件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.体积质量计算ToolStripMenuItem, Me.常用计算ToolStripMenuItem, Me.工具类ToolStripMenuItem, Me.设计数据查询ToolStripMenuItem, Me.帮助ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1016, 24)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '体积质量计算ToolStripMenuItem
        '
        Me.体积质量计算ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.几何组合ToolStripMenuItem, Me.固定管板换热器ToolStripMenuItem, Me.法兰质量ToolStripMenuItem, Me.厚壁管质量ToolStripMenuItem})
        Me.体积质量计算ToolStripMenuItem.Name = "体积质量计算ToolStripMenuItem"
        Me.体积质量计算ToolStripMenuItem.Size = New System.Drawing.Size(89, 20)
        Me.体积质量计算ToolStripMenuItem.Text = "体积质量计算"
        '
        '几何组合ToolStripMenuItem
        '
        Me.几何组合ToolStripMenuItem.Name = "几何组合ToolStripMenuItem"
        Me.几何组合ToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.几何组合ToolStripMenuItem.Text = "几何组合"
        '
        '固定管板换热器ToolStripMenuItem
        '
        Me.固定管板换热器ToolStripMenuItem.Name = "固定管板换热器ToolStripMenuItem"
        Me.固定管板换热器ToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.固定管板换热器ToolStripMenuItem.Text = "设备估重"
        '
        '法兰质量ToolStripMenuItem
        '
        Me.法兰质量ToolStripMenuItem.Name = "法兰质量ToolStripMenuItem"
        Me.法兰质量ToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.法兰质量ToolStripMenuItem.Text = "法兰质量"
        '
        '厚壁管质量ToolStripMenuItem
        '
        Me.厚壁管质量ToolStripMenuItem.Name = "厚壁管质量ToolStripMenuItem"
        Me.厚壁管质量ToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.厚壁管质量ToolStripMenuItem.Text = "厚壁管质量"
        '
        '常用计算ToolStripMenuItem
        '
        Me.常用计算ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.隔板槽面积AdToolStripMenuItem, Me.汽包人孔盖厚度ToolStripMenuItem, Me.内压筒体封头厚度ToolStripMenuItem})
        Me.常用计算ToolStripMenuItem.Name = "常用计算ToolStripMenuItem"
        Me.常用计算ToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.常用计算ToolStripMenuItem.Text = "常用计算"
        '
        '隔板槽面积AdToolStripMenuItem
        '
        Me.隔板槽面积AdToolStripMenuItem.Name = "隔板槽面积AdToolStripMenuItem"
        Me.隔板槽面积AdToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.隔板槽面积AdToolStripMenuItem.Text = "隔板槽面积Ad"
        '
        '汽包人孔盖厚度ToolStripMenuItem
        '
        Me.汽包人孔盖厚度ToolStripMenuItem.Name = "汽包人孔盖厚度ToolStripMenuItem"
        Me.汽包人孔盖厚度ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.汽包人孔盖厚度ToolStripMenuItem.Text = "汽包人孔盖厚度"
        '
        '内压筒体封头厚度ToolStripMenuItem
        '
        Me.内压筒体封头厚度ToolStripMenuItem.Name = "内压筒体封头厚度ToolStripMenuItem"
        Me.内压筒体封头厚度ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.内压筒体封头厚度ToolStripMenuItem.Text = "内压筒体封头厚度"
        Me.内压筒体封头厚度ToolStripMenuItem.Visible = False
        '
        '工具类ToolStripMenuItem
        '
        Me.工具类ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.分类记录求和ToolStripMenuItem, Me.插值计算ToolStripMenuItem, Me.压力容器类别判断ToolStripMenuItem, Me.化工机械词典ToolStripMenuItem, Me.计算器ToolStripMenuItem, Me.CEDA共享网盘ToolStripMenuItem1})
        Me.工具类ToolStripMenuItem.Name = "工具类ToolStripMenuItem"
        Me.工具类ToolStripMenuItem.Size = New System.Drawing.Size(53, 20)
        Me.工具类ToolStripMenuItem.Text = "工具类"
        '
        '分类记录求和ToolStripMenuItem
        '
        Me.分类记录求和ToolStripMenuItem.Name = "分类记录求和ToolStripMenuItem"
        Me.分类记录求和ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.分类记录求和ToolStripMenuItem.Text = "分类记录求和"
        '
        '插值计算ToolStripMenuItem
        '
        Me.插值计算ToolStripMenuItem.Name = "插值计算ToolStripMenuItem"
        Me.插值计算ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.插值计算ToolStripMenuItem.Text = "插值计算"
        '
        '压力容器类别判断ToolStripMenuItem
        '
        Me.压力容器类别判断ToolStripMenuItem.Name = "压力容器类别判断ToolStripMenuItem"
        Me.压力容器类别判断ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.压力容器类别判断ToolStripMenuItem.Text = "压力容器类别判断"
        '
        '化工机械词典ToolStripMenuItem
        '
        Me.化工机械词典ToolStripMenuItem.Name = "化工机械词典ToolStripMenuItem"
        Me.化工机械词典ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.化工机械词典ToolStripMenuItem.Text = "化工机械词典"
        '
        '计算器ToolStripMenuItem
        '
        Me.计算器ToolStripMenuItem.Name = "计算器ToolStripMenuItem"
        Me.计算器ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.计算器ToolStripMenuItem.Text = "计算器"
        '
        'CEDA共享网盘ToolStripMenuItem1
        '
        Me.CEDA共享网盘ToolStripMenuItem1.Name = "CEDA共享网盘ToolStripMenuItem1"
        Me.CEDA共享网盘ToolStripMenuItem1.Size = New System.Drawing.Size(166, 22)
        Me.CEDA共享网盘ToolStripMenuItem1.Text = "CEDA共享网盘"
        '
        '设计数据查询ToolStripMenuItem
        '
        Me.设计数据查询ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.JBT47032000长颈对焊法兰ToolStripMenuItem, Me.GB15098材料许用应力ToolStripMenuItem})
        Me.设计数据查询ToolStripMenuItem.Name = "设计数据查询ToolStripMenuItem"
        Me.设计数据查询ToolStripMenuItem.Size = New System.Drawing.Size(89, 20)
        Me.设计数据查询ToolStripMenuItem.Text = "设计数据查询"
        '
        'JBT47032000长颈对焊法兰ToolStripMenuItem
        '
        Me.JBT47032000长颈对焊法兰ToolStripMenuItem.Name = "JBT47032000长颈对焊法兰ToolStripMenuItem"
        Me.JBT47032000长颈对焊法兰ToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.JBT47032000长颈对焊法兰ToolStripMenuItem.Text = "JB/T4703-2000长颈对焊法兰"
        '
        'GB15098材料许用应力ToolStripMenuItem
        '
        Me.GB15098材料许用应力ToolStripMenuItem.Name = "GB15098材料许用应力ToolStripMenuItem"
        Me.GB15098材料许用应力ToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.GB15098材料许用应力ToolStripMenuItem.Text = "GB150-98材料许用应力"
        '
        '帮助ToolStripMenuItem
        '
        Me.帮助ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.推荐CEDA给朋友ToolStripMenuItem, Me.CEDA论坛ToolStripMenuItem})
        Me.帮助ToolStripMenuItem.Name = "帮助ToolStripMenuItem"
        Me.帮助ToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.帮助ToolStripMenuItem.Text = "帮助"
        '
        '推荐CEDA给朋友ToolStripMenuItem
        '
        Me.推荐CEDA给朋友ToolStripMenuItem.Name = "推荐CEDA给朋友ToolStripMenuItem"
        Me.推荐CEDA给朋友ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.推荐CEDA给朋友ToolStripMenuItem.Text = "推荐CEDA给朋友"
        '
        'CEDA论坛ToolStripMenuItem
        '
        Me.CEDA论坛ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.打开CEDA论坛ToolStripMenuItem, Me.给我们邮件ToolStripMenuItem})
        Me.CEDA论坛ToolStripMenuItem.Name = "CEDA论坛ToolStripMenuItem"
        Me.CEDA论坛ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.CEDA论坛ToolStripMenuItem.Text = "意见建议疑问"
        '
        '打开CEDA论坛ToolStripMenuItem
        '
        Me.打开CEDA论坛ToolStripMenuItem.Name = "打开CEDA论坛ToolStripMenuItem"
        Me.打开CEDA论坛ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.打开CEDA论坛ToolStripMenuItem.Text = "打开CEDA论坛"
        '
        '给我们邮件ToolStripMenuItem
        '
        Me.给我们邮件ToolStripMenuItem.Name = "给我们邮件ToolStripMenuItem"
        Me.给我们邮件ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.给我们邮件ToolStripMenuItem.Text = "给我们留言"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser1.IsWebBrowserContextMenuEnabled = False
        Me.WebBrowser1.Location = New System.Drawing.Point(806, 439)
        Me.WebBrowser1.Margin = New System.Windows.Forms.Padding(0)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(210, 76)
        Me.WebBrowser1.TabIndex = 5
        Me.WebBrowser1.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 100000
        '
        '主窗体
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1016, 698)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "主窗体"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CEDA 1.62"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 体积质量计算ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 几何组合ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 固定管板换热器ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 常用计算ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 隔板槽面积AdToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 帮助ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CEDA论坛ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 工具类ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 分类记录求和ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 法兰质量ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 计算器ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 压力容器类别判断ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents 推荐CEDA给朋友ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 打开CEDA论坛ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 给我们邮件ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 厚壁管质量ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents 化工机械词典ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 设计数据查询ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JBT47032000长颈对焊法兰ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GB15098材料许用应力ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 汽包人孔盖厚度ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CEDA共享网盘ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 内压筒体封头厚度ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 插值计算ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
