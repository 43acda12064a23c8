<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 厚壁管质量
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(厚壁管质量))
        Me.ButtonClipboard1 = New System.Windows.Forms.Button
        Me.TextBoxJinShuMiDu1 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.ButtonHouBiGuanZhiLiang1 = New System.Windows.Forms.Button
        Me.TextBoxHouBiGuanZhiLiang1 = New System.Windows.Forms.TextBox
        Me.TextBoxZongChangDu1 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBoxZuiDuanChangDu1 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBoxXiaoDuanZhiDuanChangDu1 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBoxDaDuanWaiJing1 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBoxXiaoDuanWaiJing1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBoxNeiJing1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label76 = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonClipboard1
        '
        Me.ButtonClipboard1.Image = CType(resources.GetObject("ButtonClipboard1.Image"), System.Drawing.Image)
        Me.ButtonClipboard1.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonClipboard1.Location = New System.Drawing.Point(307, 284)
        Me.ButtonClipboard1.Name = "ButtonClipboard1"
        Me.ButtonClipboard1.Size = New System.Drawing.Size(29, 28)
        Me.ButtonClipboard1.TabIndex = 9
        Me.ButtonClipboard1.UseVisualStyleBackColor = True
        '
        'TextBoxJinShuMiDu1
        '
        Me.TextBoxJinShuMiDu1.Location = New System.Drawing.Point(142, 249)
        Me.TextBoxJinShuMiDu1.Name = "TextBoxJinShuMiDu1"
        Me.TextBoxJinShuMiDu1.Size = New System.Drawing.Size(159, 23)
        Me.TextBoxJinShuMiDu1.TabIndex = 7
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Blue
        Me.Label11.Location = New System.Drawing.Point(25, 259)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(77, 14)
        Me.Label11.TabIndex = 97
        Me.Label11.Text = "金属密度ρ"
        '
        'ButtonHouBiGuanZhiLiang1
        '
        Me.ButtonHouBiGuanZhiLiang1.Location = New System.Drawing.Point(28, 287)
        Me.ButtonHouBiGuanZhiLiang1.Name = "ButtonHouBiGuanZhiLiang1"
        Me.ButtonHouBiGuanZhiLiang1.Size = New System.Drawing.Size(90, 23)
        Me.ButtonHouBiGuanZhiLiang1.TabIndex = 16
        Me.ButtonHouBiGuanZhiLiang1.Text = "计算质量"
        Me.ButtonHouBiGuanZhiLiang1.UseVisualStyleBackColor = True
        '
        'TextBoxHouBiGuanZhiLiang1
        '
        Me.TextBoxHouBiGuanZhiLiang1.Location = New System.Drawing.Point(142, 287)
        Me.TextBoxHouBiGuanZhiLiang1.Name = "TextBoxHouBiGuanZhiLiang1"
        Me.TextBoxHouBiGuanZhiLiang1.Size = New System.Drawing.Size(159, 23)
        Me.TextBoxHouBiGuanZhiLiang1.TabIndex = 101
        '
        'TextBoxZongChangDu1
        '
        Me.TextBoxZongChangDu1.Location = New System.Drawing.Point(142, 211)
        Me.TextBoxZongChangDu1.Name = "TextBoxZongChangDu1"
        Me.TextBoxZongChangDu1.Size = New System.Drawing.Size(159, 23)
        Me.TextBoxZongChangDu1.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(25, 221)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 14)
        Me.Label6.TabIndex = 85
        Me.Label6.Text = "总长度l"
        '
        'TextBoxZuiDuanChangDu1
        '
        Me.TextBoxZuiDuanChangDu1.Location = New System.Drawing.Point(142, 173)
        Me.TextBoxZuiDuanChangDu1.Name = "TextBoxZuiDuanChangDu1"
        Me.TextBoxZuiDuanChangDu1.Size = New System.Drawing.Size(159, 23)
        Me.TextBoxZuiDuanChangDu1.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(25, 184)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 14)
        Me.Label5.TabIndex = 83
        Me.Label5.Text = "锥段长度l2"
        '
        'TextBoxXiaoDuanZhiDuanChangDu1
        '
        Me.TextBoxXiaoDuanZhiDuanChangDu1.Location = New System.Drawing.Point(142, 133)
        Me.TextBoxXiaoDuanZhiDuanChangDu1.Name = "TextBoxXiaoDuanZhiDuanChangDu1"
        Me.TextBoxXiaoDuanZhiDuanChangDu1.Size = New System.Drawing.Size(159, 23)
        Me.TextBoxXiaoDuanZhiDuanChangDu1.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(25, 144)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(105, 14)
        Me.Label4.TabIndex = 81
        Me.Label4.Text = "小端直段长度l1"
        '
        'TextBoxDaDuanWaiJing1
        '
        Me.TextBoxDaDuanWaiJing1.Location = New System.Drawing.Point(142, 94)
        Me.TextBoxDaDuanWaiJing1.Name = "TextBoxDaDuanWaiJing1"
        Me.TextBoxDaDuanWaiJing1.Size = New System.Drawing.Size(159, 23)
        Me.TextBoxDaDuanWaiJing1.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(25, 105)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 14)
        Me.Label3.TabIndex = 79
        Me.Label3.Text = "大端外径d3"
        '
        'TextBoxXiaoDuanWaiJing1
        '
        Me.TextBoxXiaoDuanWaiJing1.Location = New System.Drawing.Point(142, 56)
        Me.TextBoxXiaoDuanWaiJing1.Name = "TextBoxXiaoDuanWaiJing1"
        Me.TextBoxXiaoDuanWaiJing1.Size = New System.Drawing.Size(159, 23)
        Me.TextBoxXiaoDuanWaiJing1.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(25, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 14)
        Me.Label2.TabIndex = 77
        Me.Label2.Text = "小端外径d2"
        '
        'TextBoxNeiJing1
        '
        Me.TextBoxNeiJing1.Location = New System.Drawing.Point(142, 18)
        Me.TextBoxNeiJing1.Name = "TextBoxNeiJing1"
        Me.TextBoxNeiJing1.Size = New System.Drawing.Size(159, 23)
        Me.TextBoxNeiJing1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(25, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 14)
        Me.Label1.TabIndex = 75
        Me.Label1.Text = "内径d1"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.厚壁管
        Me.PictureBox1.Location = New System.Drawing.Point(353, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(343, 300)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 102
        Me.PictureBox1.TabStop = False
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label76.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label76.Location = New System.Drawing.Point(12, 327)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(602, 14)
        Me.Label76.TabIndex = 103
        Me.Label76.Text = "单位约定：本窗口各值中尺寸单位为毫米mm，密度单位为千克每立方米kg/m³，质量单位千克kg。"
        '
        '厚壁管质量
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(732, 356)
        Me.Controls.Add(Me.Label76)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonClipboard1)
        Me.Controls.Add(Me.TextBoxNeiJing1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBoxJinShuMiDu1)
        Me.Controls.Add(Me.TextBoxZuiDuanChangDu1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBoxXiaoDuanZhiDuanChangDu1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBoxXiaoDuanWaiJing1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ButtonHouBiGuanZhiLiang1)
        Me.Controls.Add(Me.TextBoxZongChangDu1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBoxDaDuanWaiJing1)
        Me.Controls.Add(Me.TextBoxHouBiGuanZhiLiang1)
        Me.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "厚壁管质量"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "厚壁管质量"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonClipboard1 As System.Windows.Forms.Button
    Friend WithEvents TextBoxJinShuMiDu1 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ButtonHouBiGuanZhiLiang1 As System.Windows.Forms.Button
    Friend WithEvents TextBoxHouBiGuanZhiLiang1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxZongChangDu1 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxZuiDuanChangDu1 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxXiaoDuanZhiDuanChangDu1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxDaDuanWaiJing1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxXiaoDuanWaiJing1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNeiJing1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
End Class
