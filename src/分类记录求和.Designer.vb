<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 分类记录求和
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(分类记录求和))
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.ListBox3 = New System.Windows.Forms.ListBox
        Me.ListBox4 = New System.Windows.Forms.ListBox
        Me.ListBox5 = New System.Windows.Forms.ListBox
        Me.ListBox6 = New System.Windows.Forms.ListBox
        Me.TextBoxCaiLiao1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBoxZhiliang1 = New System.Windows.Forms.TextBox
        Me.ListBox7 = New System.Windows.Forms.ListBox
        Me.ListBox8 = New System.Windows.Forms.ListBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBoxZhongLiang1 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBoxZhiliang2 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBoxZhiliang3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBoxZhiliang4 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBoxZhiliang5 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBoxZhiliang6 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.TextBoxZhiliang7 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.TextBoxZhiliang8 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.ButtonDel1 = New System.Windows.Forms.Button
        Me.ButtonClear1 = New System.Windows.Forms.Button
        Me.ButtonClear2 = New System.Windows.Forms.Button
        Me.ButtonDel2 = New System.Windows.Forms.Button
        Me.ButtonClear3 = New System.Windows.Forms.Button
        Me.ButtonDel3 = New System.Windows.Forms.Button
        Me.ButtonClear4 = New System.Windows.Forms.Button
        Me.ButtonDel4 = New System.Windows.Forms.Button
        Me.ButtonClear5 = New System.Windows.Forms.Button
        Me.ButtonDel5 = New System.Windows.Forms.Button
        Me.ButtonClear6 = New System.Windows.Forms.Button
        Me.ButtonDel6 = New System.Windows.Forms.Button
        Me.ButtonClear7 = New System.Windows.Forms.Button
        Me.ButtonDel7 = New System.Windows.Forms.Button
        Me.ButtonClear8 = New System.Windows.Forms.Button
        Me.ButtonDel8 = New System.Windows.Forms.Button
        Me.Label18 = New System.Windows.Forms.Label
        Me.TextBoxZhongLiang2 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.TextBoxZhongLiang3 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.TextBoxZhongLiang4 = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.TextBoxZhongLiang5 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.TextBoxZhongLiang6 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.TextBoxZhongLiang7 = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.TextBoxZhongLiang8 = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'ListBox1
        '
        Me.ListBox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ListBox1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ListBox1.ForeColor = System.Drawing.Color.Blue
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 14
        Me.ListBox1.Location = New System.Drawing.Point(21, 101)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(98, 522)
        Me.ListBox1.TabIndex = 34
        '
        'ListBox2
        '
        Me.ListBox2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ListBox2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ListBox2.ForeColor = System.Drawing.Color.Blue
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 14
        Me.ListBox2.Location = New System.Drawing.Point(136, 101)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(98, 522)
        Me.ListBox2.TabIndex = 35
        '
        'ListBox3
        '
        Me.ListBox3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ListBox3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ListBox3.ForeColor = System.Drawing.Color.Blue
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.ItemHeight = 14
        Me.ListBox3.Location = New System.Drawing.Point(255, 101)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(98, 522)
        Me.ListBox3.TabIndex = 36
        '
        'ListBox4
        '
        Me.ListBox4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ListBox4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ListBox4.ForeColor = System.Drawing.Color.Blue
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.ItemHeight = 14
        Me.ListBox4.Location = New System.Drawing.Point(372, 101)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(98, 522)
        Me.ListBox4.TabIndex = 37
        '
        'ListBox5
        '
        Me.ListBox5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ListBox5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ListBox5.ForeColor = System.Drawing.Color.Blue
        Me.ListBox5.FormattingEnabled = True
        Me.ListBox5.ItemHeight = 14
        Me.ListBox5.Location = New System.Drawing.Point(490, 101)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.Size = New System.Drawing.Size(98, 522)
        Me.ListBox5.TabIndex = 38
        '
        'ListBox6
        '
        Me.ListBox6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ListBox6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ListBox6.ForeColor = System.Drawing.Color.Blue
        Me.ListBox6.FormattingEnabled = True
        Me.ListBox6.ItemHeight = 14
        Me.ListBox6.Location = New System.Drawing.Point(605, 101)
        Me.ListBox6.Name = "ListBox6"
        Me.ListBox6.Size = New System.Drawing.Size(98, 522)
        Me.ListBox6.TabIndex = 39
        '
        'TextBoxCaiLiao1
        '
        Me.TextBoxCaiLiao1.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.TextBoxCaiLiao1.BackColor = System.Drawing.Color.White
        Me.TextBoxCaiLiao1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBoxCaiLiao1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxCaiLiao1.ForeColor = System.Drawing.Color.Blue
        Me.TextBoxCaiLiao1.Location = New System.Drawing.Point(48, 12)
        Me.TextBoxCaiLiao1.Name = "TextBoxCaiLiao1"
        Me.TextBoxCaiLiao1.Size = New System.Drawing.Size(71, 23)
        Me.TextBoxCaiLiao1.TabIndex = 54
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(5, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 19)
        Me.Label2.TabIndex = 56
        Me.Label2.Text = "质量"
        '
        'TextBoxZhiliang1
        '
        Me.TextBoxZhiliang1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxZhiliang1.ForeColor = System.Drawing.Color.Blue
        Me.TextBoxZhiliang1.Location = New System.Drawing.Point(48, 44)
        Me.TextBoxZhiliang1.Name = "TextBoxZhiliang1"
        Me.TextBoxZhiliang1.Size = New System.Drawing.Size(71, 23)
        Me.TextBoxZhiliang1.TabIndex = 55
        '
        'ListBox7
        '
        Me.ListBox7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ListBox7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ListBox7.ForeColor = System.Drawing.Color.Blue
        Me.ListBox7.FormattingEnabled = True
        Me.ListBox7.ItemHeight = 14
        Me.ListBox7.Location = New System.Drawing.Point(719, 101)
        Me.ListBox7.Name = "ListBox7"
        Me.ListBox7.Size = New System.Drawing.Size(98, 522)
        Me.ListBox7.TabIndex = 57
        '
        'ListBox8
        '
        Me.ListBox8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ListBox8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ListBox8.ForeColor = System.Drawing.Color.Blue
        Me.ListBox8.FormattingEnabled = True
        Me.ListBox8.ItemHeight = 14
        Me.ListBox8.Location = New System.Drawing.Point(836, 101)
        Me.ListBox8.Name = "ListBox8"
        Me.ListBox8.Size = New System.Drawing.Size(98, 522)
        Me.ListBox8.TabIndex = 58
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(5, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 19)
        Me.Label1.TabIndex = 59
        Me.Label1.Text = "名称"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(5, 633)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 19)
        Me.Label3.TabIndex = 61
        Me.Label3.Text = "总量"
        '
        'TextBoxZhongLiang1
        '
        Me.TextBoxZhongLiang1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxZhongLiang1.ForeColor = System.Drawing.Color.Blue
        Me.TextBoxZhongLiang1.Location = New System.Drawing.Point(48, 629)
        Me.TextBoxZhongLiang1.Name = "TextBoxZhongLiang1"
        Me.TextBoxZhongLiang1.Size = New System.Drawing.Size(71, 23)
        Me.TextBoxZhongLiang1.TabIndex = 60
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(120, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(37, 19)
        Me.Label4.TabIndex = 65
        Me.Label4.Text = "名称"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(120, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(37, 19)
        Me.Label5.TabIndex = 64
        Me.Label5.Text = "质量"
        '
        'TextBoxZhiliang2
        '
        Me.TextBoxZhiliang2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxZhiliang2.ForeColor = System.Drawing.Color.Blue
        Me.TextBoxZhiliang2.Location = New System.Drawing.Point(163, 44)
        Me.TextBoxZhiliang2.Name = "TextBoxZhiliang2"
        Me.TextBoxZhiliang2.Size = New System.Drawing.Size(71, 23)
        Me.TextBoxZhiliang2.TabIndex = 63
        '
        'TextBox2
        '
        Me.TextBox2.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.Blue
        Me.TextBox2.Location = New System.Drawing.Point(163, 12)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(71, 23)
        Me.TextBox2.TabIndex = 62
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(239, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(37, 19)
        Me.Label6.TabIndex = 69
        Me.Label6.Text = "名称"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(239, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(37, 19)
        Me.Label7.TabIndex = 68
        Me.Label7.Text = "质量"
        '
        'TextBoxZhiliang3
        '
        Me.TextBoxZhiliang3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxZhiliang3.ForeColor = System.Drawing.Color.Blue
        Me.TextBoxZhiliang3.Location = New System.Drawing.Point(282, 44)
        Me.TextBoxZhiliang3.Name = "TextBoxZhiliang3"
        Me.TextBoxZhiliang3.Size = New System.Drawing.Size(71, 23)
        Me.TextBoxZhiliang3.TabIndex = 67
        '
        'TextBox4
        '
        Me.TextBox4.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.TextBox4.BackColor = System.Drawing.Color.White
        Me.TextBox4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox4.ForeColor = System.Drawing.Color.Blue
        Me.TextBox4.Location = New System.Drawing.Point(282, 12)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(71, 23)
        Me.TextBox4.TabIndex = 66
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(356, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(37, 19)
        Me.Label8.TabIndex = 73
        Me.Label8.Text = "名称"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(356, 48)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(37, 19)
        Me.Label9.TabIndex = 72
        Me.Label9.Text = "质量"
        '
        'TextBoxZhiliang4
        '
        Me.TextBoxZhiliang4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxZhiliang4.ForeColor = System.Drawing.Color.Blue
        Me.TextBoxZhiliang4.Location = New System.Drawing.Point(399, 44)
        Me.TextBoxZhiliang4.Name = "TextBoxZhiliang4"
        Me.TextBoxZhiliang4.Size = New System.Drawing.Size(71, 23)
        Me.TextBoxZhiliang4.TabIndex = 71
        '
        'TextBox6
        '
        Me.TextBox6.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.TextBox6.BackColor = System.Drawing.Color.White
        Me.TextBox6.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox6.ForeColor = System.Drawing.Color.Blue
        Me.TextBox6.Location = New System.Drawing.Point(399, 12)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(71, 23)
        Me.TextBox6.TabIndex = 70
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(474, 12)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(37, 19)
        Me.Label10.TabIndex = 77
        Me.Label10.Text = "名称"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(474, 48)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(37, 19)
        Me.Label11.TabIndex = 76
        Me.Label11.Text = "质量"
        '
        'TextBoxZhiliang5
        '
        Me.TextBoxZhiliang5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxZhiliang5.ForeColor = System.Drawing.Color.Blue
        Me.TextBoxZhiliang5.Location = New System.Drawing.Point(517, 44)
        Me.TextBoxZhiliang5.Name = "TextBoxZhiliang5"
        Me.TextBoxZhiliang5.Size = New System.Drawing.Size(71, 23)
        Me.TextBoxZhiliang5.TabIndex = 75
        '
        'TextBox8
        '
        Me.TextBox8.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.TextBox8.BackColor = System.Drawing.Color.White
        Me.TextBox8.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox8.ForeColor = System.Drawing.Color.Blue
        Me.TextBox8.Location = New System.Drawing.Point(517, 12)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(71, 23)
        Me.TextBox8.TabIndex = 74
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(589, 12)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(37, 19)
        Me.Label12.TabIndex = 81
        Me.Label12.Text = "名称"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(589, 48)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(37, 19)
        Me.Label13.TabIndex = 80
        Me.Label13.Text = "质量"
        '
        'TextBoxZhiliang6
        '
        Me.TextBoxZhiliang6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxZhiliang6.ForeColor = System.Drawing.Color.Blue
        Me.TextBoxZhiliang6.Location = New System.Drawing.Point(632, 44)
        Me.TextBoxZhiliang6.Name = "TextBoxZhiliang6"
        Me.TextBoxZhiliang6.Size = New System.Drawing.Size(71, 23)
        Me.TextBoxZhiliang6.TabIndex = 79
        '
        'TextBox10
        '
        Me.TextBox10.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.TextBox10.BackColor = System.Drawing.Color.White
        Me.TextBox10.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox10.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox10.ForeColor = System.Drawing.Color.Blue
        Me.TextBox10.Location = New System.Drawing.Point(632, 12)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(71, 23)
        Me.TextBox10.TabIndex = 78
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(703, 12)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(37, 19)
        Me.Label14.TabIndex = 85
        Me.Label14.Text = "名称"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(703, 48)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(37, 19)
        Me.Label15.TabIndex = 84
        Me.Label15.Text = "质量"
        '
        'TextBoxZhiliang7
        '
        Me.TextBoxZhiliang7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxZhiliang7.ForeColor = System.Drawing.Color.Blue
        Me.TextBoxZhiliang7.Location = New System.Drawing.Point(746, 44)
        Me.TextBoxZhiliang7.Name = "TextBoxZhiliang7"
        Me.TextBoxZhiliang7.Size = New System.Drawing.Size(71, 23)
        Me.TextBoxZhiliang7.TabIndex = 83
        '
        'TextBox12
        '
        Me.TextBox12.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.TextBox12.BackColor = System.Drawing.Color.White
        Me.TextBox12.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox12.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox12.ForeColor = System.Drawing.Color.Blue
        Me.TextBox12.Location = New System.Drawing.Point(746, 12)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(71, 23)
        Me.TextBox12.TabIndex = 82
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(820, 12)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(37, 19)
        Me.Label16.TabIndex = 89
        Me.Label16.Text = "名称"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(820, 48)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(37, 19)
        Me.Label17.TabIndex = 88
        Me.Label17.Text = "质量"
        '
        'TextBoxZhiliang8
        '
        Me.TextBoxZhiliang8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxZhiliang8.ForeColor = System.Drawing.Color.Blue
        Me.TextBoxZhiliang8.Location = New System.Drawing.Point(863, 44)
        Me.TextBoxZhiliang8.Name = "TextBoxZhiliang8"
        Me.TextBoxZhiliang8.Size = New System.Drawing.Size(71, 23)
        Me.TextBoxZhiliang8.TabIndex = 87
        '
        'TextBox14
        '
        Me.TextBox14.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.TextBox14.BackColor = System.Drawing.Color.White
        Me.TextBox14.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox14.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox14.ForeColor = System.Drawing.Color.Blue
        Me.TextBox14.Location = New System.Drawing.Point(863, 12)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(71, 23)
        Me.TextBox14.TabIndex = 86
        '
        'ButtonDel1
        '
        Me.ButtonDel1.BackColor = System.Drawing.Color.White
        Me.ButtonDel1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonDel1.Location = New System.Drawing.Point(21, 73)
        Me.ButtonDel1.Name = "ButtonDel1"
        Me.ButtonDel1.Size = New System.Drawing.Size(43, 23)
        Me.ButtonDel1.TabIndex = 90
        Me.ButtonDel1.Text = "删除"
        Me.ButtonDel1.UseVisualStyleBackColor = False
        '
        'ButtonClear1
        '
        Me.ButtonClear1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonClear1.ForeColor = System.Drawing.Color.Red
        Me.ButtonClear1.Location = New System.Drawing.Point(76, 73)
        Me.ButtonClear1.Name = "ButtonClear1"
        Me.ButtonClear1.Size = New System.Drawing.Size(43, 23)
        Me.ButtonClear1.TabIndex = 91
        Me.ButtonClear1.Text = "清空"
        Me.ButtonClear1.UseVisualStyleBackColor = True
        '
        'ButtonClear2
        '
        Me.ButtonClear2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonClear2.ForeColor = System.Drawing.Color.Red
        Me.ButtonClear2.Location = New System.Drawing.Point(191, 73)
        Me.ButtonClear2.Name = "ButtonClear2"
        Me.ButtonClear2.Size = New System.Drawing.Size(43, 23)
        Me.ButtonClear2.TabIndex = 93
        Me.ButtonClear2.Text = "清空"
        Me.ButtonClear2.UseVisualStyleBackColor = True
        '
        'ButtonDel2
        '
        Me.ButtonDel2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonDel2.Location = New System.Drawing.Point(136, 73)
        Me.ButtonDel2.Name = "ButtonDel2"
        Me.ButtonDel2.Size = New System.Drawing.Size(43, 23)
        Me.ButtonDel2.TabIndex = 92
        Me.ButtonDel2.Text = "删除"
        Me.ButtonDel2.UseVisualStyleBackColor = True
        '
        'ButtonClear3
        '
        Me.ButtonClear3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonClear3.ForeColor = System.Drawing.Color.Red
        Me.ButtonClear3.Location = New System.Drawing.Point(310, 73)
        Me.ButtonClear3.Name = "ButtonClear3"
        Me.ButtonClear3.Size = New System.Drawing.Size(43, 23)
        Me.ButtonClear3.TabIndex = 95
        Me.ButtonClear3.Text = "清空"
        Me.ButtonClear3.UseVisualStyleBackColor = True
        '
        'ButtonDel3
        '
        Me.ButtonDel3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonDel3.Location = New System.Drawing.Point(255, 73)
        Me.ButtonDel3.Name = "ButtonDel3"
        Me.ButtonDel3.Size = New System.Drawing.Size(43, 23)
        Me.ButtonDel3.TabIndex = 94
        Me.ButtonDel3.Text = "删除"
        Me.ButtonDel3.UseVisualStyleBackColor = True
        '
        'ButtonClear4
        '
        Me.ButtonClear4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonClear4.ForeColor = System.Drawing.Color.Red
        Me.ButtonClear4.Location = New System.Drawing.Point(427, 73)
        Me.ButtonClear4.Name = "ButtonClear4"
        Me.ButtonClear4.Size = New System.Drawing.Size(43, 23)
        Me.ButtonClear4.TabIndex = 97
        Me.ButtonClear4.Text = "清空"
        Me.ButtonClear4.UseVisualStyleBackColor = True
        '
        'ButtonDel4
        '
        Me.ButtonDel4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonDel4.Location = New System.Drawing.Point(372, 73)
        Me.ButtonDel4.Name = "ButtonDel4"
        Me.ButtonDel4.Size = New System.Drawing.Size(43, 23)
        Me.ButtonDel4.TabIndex = 96
        Me.ButtonDel4.Text = "删除"
        Me.ButtonDel4.UseVisualStyleBackColor = True
        '
        'ButtonClear5
        '
        Me.ButtonClear5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonClear5.ForeColor = System.Drawing.Color.Red
        Me.ButtonClear5.Location = New System.Drawing.Point(545, 70)
        Me.ButtonClear5.Name = "ButtonClear5"
        Me.ButtonClear5.Size = New System.Drawing.Size(43, 23)
        Me.ButtonClear5.TabIndex = 99
        Me.ButtonClear5.Text = "清空"
        Me.ButtonClear5.UseVisualStyleBackColor = True
        '
        'ButtonDel5
        '
        Me.ButtonDel5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonDel5.Location = New System.Drawing.Point(490, 70)
        Me.ButtonDel5.Name = "ButtonDel5"
        Me.ButtonDel5.Size = New System.Drawing.Size(43, 23)
        Me.ButtonDel5.TabIndex = 98
        Me.ButtonDel5.Text = "删除"
        Me.ButtonDel5.UseVisualStyleBackColor = True
        '
        'ButtonClear6
        '
        Me.ButtonClear6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonClear6.ForeColor = System.Drawing.Color.Red
        Me.ButtonClear6.Location = New System.Drawing.Point(660, 72)
        Me.ButtonClear6.Name = "ButtonClear6"
        Me.ButtonClear6.Size = New System.Drawing.Size(43, 23)
        Me.ButtonClear6.TabIndex = 101
        Me.ButtonClear6.Text = "清空"
        Me.ButtonClear6.UseVisualStyleBackColor = True
        '
        'ButtonDel6
        '
        Me.ButtonDel6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonDel6.Location = New System.Drawing.Point(605, 72)
        Me.ButtonDel6.Name = "ButtonDel6"
        Me.ButtonDel6.Size = New System.Drawing.Size(43, 23)
        Me.ButtonDel6.TabIndex = 100
        Me.ButtonDel6.Text = "删除"
        Me.ButtonDel6.UseVisualStyleBackColor = True
        '
        'ButtonClear7
        '
        Me.ButtonClear7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonClear7.ForeColor = System.Drawing.Color.Red
        Me.ButtonClear7.Location = New System.Drawing.Point(774, 73)
        Me.ButtonClear7.Name = "ButtonClear7"
        Me.ButtonClear7.Size = New System.Drawing.Size(43, 23)
        Me.ButtonClear7.TabIndex = 103
        Me.ButtonClear7.Text = "清空"
        Me.ButtonClear7.UseVisualStyleBackColor = True
        '
        'ButtonDel7
        '
        Me.ButtonDel7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonDel7.Location = New System.Drawing.Point(719, 73)
        Me.ButtonDel7.Name = "ButtonDel7"
        Me.ButtonDel7.Size = New System.Drawing.Size(43, 23)
        Me.ButtonDel7.TabIndex = 102
        Me.ButtonDel7.Text = "删除"
        Me.ButtonDel7.UseVisualStyleBackColor = True
        '
        'ButtonClear8
        '
        Me.ButtonClear8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonClear8.ForeColor = System.Drawing.Color.Red
        Me.ButtonClear8.Location = New System.Drawing.Point(891, 72)
        Me.ButtonClear8.Name = "ButtonClear8"
        Me.ButtonClear8.Size = New System.Drawing.Size(43, 23)
        Me.ButtonClear8.TabIndex = 105
        Me.ButtonClear8.Text = "清空"
        Me.ButtonClear8.UseVisualStyleBackColor = True
        '
        'ButtonDel8
        '
        Me.ButtonDel8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonDel8.Location = New System.Drawing.Point(836, 72)
        Me.ButtonDel8.Name = "ButtonDel8"
        Me.ButtonDel8.Size = New System.Drawing.Size(43, 23)
        Me.ButtonDel8.TabIndex = 104
        Me.ButtonDel8.Text = "删除"
        Me.ButtonDel8.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(120, 633)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(37, 19)
        Me.Label18.TabIndex = 107
        Me.Label18.Text = "总量"
        '
        'TextBoxZhongLiang2
        '
        Me.TextBoxZhongLiang2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxZhongLiang2.ForeColor = System.Drawing.Color.Blue
        Me.TextBoxZhongLiang2.Location = New System.Drawing.Point(163, 629)
        Me.TextBoxZhongLiang2.Name = "TextBoxZhongLiang2"
        Me.TextBoxZhongLiang2.Size = New System.Drawing.Size(71, 23)
        Me.TextBoxZhongLiang2.TabIndex = 106
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(239, 633)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(37, 19)
        Me.Label19.TabIndex = 109
        Me.Label19.Text = "总量"
        '
        'TextBoxZhongLiang3
        '
        Me.TextBoxZhongLiang3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxZhongLiang3.ForeColor = System.Drawing.Color.Blue
        Me.TextBoxZhongLiang3.Location = New System.Drawing.Point(282, 629)
        Me.TextBoxZhongLiang3.Name = "TextBoxZhongLiang3"
        Me.TextBoxZhongLiang3.Size = New System.Drawing.Size(71, 23)
        Me.TextBoxZhongLiang3.TabIndex = 108
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(356, 637)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(37, 19)
        Me.Label20.TabIndex = 111
        Me.Label20.Text = "总量"
        '
        'TextBoxZhongLiang4
        '
        Me.TextBoxZhongLiang4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxZhongLiang4.ForeColor = System.Drawing.Color.Blue
        Me.TextBoxZhongLiang4.Location = New System.Drawing.Point(399, 633)
        Me.TextBoxZhongLiang4.Name = "TextBoxZhongLiang4"
        Me.TextBoxZhongLiang4.Size = New System.Drawing.Size(71, 23)
        Me.TextBoxZhongLiang4.TabIndex = 110
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(474, 637)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(37, 19)
        Me.Label21.TabIndex = 113
        Me.Label21.Text = "总量"
        '
        'TextBoxZhongLiang5
        '
        Me.TextBoxZhongLiang5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxZhongLiang5.ForeColor = System.Drawing.Color.Blue
        Me.TextBoxZhongLiang5.Location = New System.Drawing.Point(517, 633)
        Me.TextBoxZhongLiang5.Name = "TextBoxZhongLiang5"
        Me.TextBoxZhongLiang5.Size = New System.Drawing.Size(71, 23)
        Me.TextBoxZhongLiang5.TabIndex = 112
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(589, 633)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(37, 19)
        Me.Label22.TabIndex = 115
        Me.Label22.Text = "总量"
        '
        'TextBoxZhongLiang6
        '
        Me.TextBoxZhongLiang6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxZhongLiang6.ForeColor = System.Drawing.Color.Blue
        Me.TextBoxZhongLiang6.Location = New System.Drawing.Point(632, 629)
        Me.TextBoxZhongLiang6.Name = "TextBoxZhongLiang6"
        Me.TextBoxZhongLiang6.Size = New System.Drawing.Size(71, 23)
        Me.TextBoxZhongLiang6.TabIndex = 114
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(703, 633)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(37, 19)
        Me.Label23.TabIndex = 117
        Me.Label23.Text = "总量"
        '
        'TextBoxZhongLiang7
        '
        Me.TextBoxZhongLiang7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxZhongLiang7.ForeColor = System.Drawing.Color.Blue
        Me.TextBoxZhongLiang7.Location = New System.Drawing.Point(746, 629)
        Me.TextBoxZhongLiang7.Name = "TextBoxZhongLiang7"
        Me.TextBoxZhongLiang7.Size = New System.Drawing.Size(71, 23)
        Me.TextBoxZhongLiang7.TabIndex = 116
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial Black", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(820, 633)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(37, 19)
        Me.Label24.TabIndex = 119
        Me.Label24.Text = "总量"
        '
        'TextBoxZhongLiang8
        '
        Me.TextBoxZhongLiang8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxZhongLiang8.ForeColor = System.Drawing.Color.Blue
        Me.TextBoxZhongLiang8.Location = New System.Drawing.Point(863, 629)
        Me.TextBoxZhongLiang8.Name = "TextBoxZhongLiang8"
        Me.TextBoxZhongLiang8.Size = New System.Drawing.Size(71, 23)
        Me.TextBoxZhongLiang8.TabIndex = 118
        '
        '分类记录求和
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(946, 680)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.TextBoxZhongLiang8)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.TextBoxZhongLiang7)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.TextBoxZhongLiang6)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.TextBoxZhongLiang5)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.TextBoxZhongLiang4)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.TextBoxZhongLiang3)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TextBoxZhongLiang2)
        Me.Controls.Add(Me.ButtonClear8)
        Me.Controls.Add(Me.ButtonDel8)
        Me.Controls.Add(Me.ButtonClear7)
        Me.Controls.Add(Me.ButtonDel7)
        Me.Controls.Add(Me.ButtonClear6)
        Me.Controls.Add(Me.ButtonDel6)
        Me.Controls.Add(Me.ButtonClear5)
        Me.Controls.Add(Me.ButtonDel5)
        Me.Controls.Add(Me.ButtonClear4)
        Me.Controls.Add(Me.ButtonDel4)
        Me.Controls.Add(Me.ButtonClear3)
        Me.Controls.Add(Me.ButtonDel3)
        Me.Controls.Add(Me.ButtonClear2)
        Me.Controls.Add(Me.ButtonDel2)
        Me.Controls.Add(Me.ButtonClear1)
        Me.Controls.Add(Me.ButtonDel1)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TextBoxZhiliang8)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TextBoxZhiliang7)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TextBoxZhiliang6)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TextBoxZhiliang5)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBoxZhiliang4)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBoxZhiliang3)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBoxZhiliang2)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBoxZhongLiang1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ListBox8)
        Me.Controls.Add(Me.ListBox7)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBoxZhiliang1)
        Me.Controls.Add(Me.TextBoxCaiLiao1)
        Me.Controls.Add(Me.ListBox6)
        Me.Controls.Add(Me.ListBox5)
        Me.Controls.Add(Me.ListBox4)
        Me.Controls.Add(Me.ListBox3)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.ListBox1)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(954, 714)
        Me.MinimumSize = New System.Drawing.Size(954, 714)
        Me.Name = "分类记录求和"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "分类记录求和（可用于设备材料统计）"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox6 As System.Windows.Forms.ListBox
    Friend WithEvents TextBoxCaiLiao1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxZhiliang1 As System.Windows.Forms.TextBox
    Friend WithEvents ListBox7 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox8 As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxZhongLiang1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxZhiliang2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBoxZhiliang3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBoxZhiliang4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBoxZhiliang5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBoxZhiliang6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBoxZhiliang7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBoxZhiliang8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents ButtonDel1 As System.Windows.Forms.Button
    Friend WithEvents ButtonClear1 As System.Windows.Forms.Button
    Friend WithEvents ButtonClear2 As System.Windows.Forms.Button
    Friend WithEvents ButtonDel2 As System.Windows.Forms.Button
    Friend WithEvents ButtonClear3 As System.Windows.Forms.Button
    Friend WithEvents ButtonDel3 As System.Windows.Forms.Button
    Friend WithEvents ButtonClear4 As System.Windows.Forms.Button
    Friend WithEvents ButtonDel4 As System.Windows.Forms.Button
    Friend WithEvents ButtonClear5 As System.Windows.Forms.Button
    Friend WithEvents ButtonDel5 As System.Windows.Forms.Button
    Friend WithEvents ButtonClear6 As System.Windows.Forms.Button
    Friend WithEvents ButtonDel6 As System.Windows.Forms.Button
    Friend WithEvents ButtonClear7 As System.Windows.Forms.Button
    Friend WithEvents ButtonDel7 As System.Windows.Forms.Button
    Friend WithEvents ButtonClear8 As System.Windows.Forms.Button
    Friend WithEvents ButtonDel8 As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBoxZhongLiang2 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBoxZhongLiang3 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBoxZhongLiang4 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TextBoxZhongLiang5 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBoxZhongLiang6 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBoxZhongLiang7 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TextBoxZhongLiang8 As System.Windows.Forms.TextBox
End Class
