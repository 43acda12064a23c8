<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 推荐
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(推荐))
        Me.ButtonSend = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBoxShouJianRen1 = New System.Windows.Forms.TextBox
        Me.TextBoxChaoSong = New System.Windows.Forms.TextBox
        Me.TextBoxZhuTi = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBoxZhengWen2 = New System.Windows.Forms.TextBox
        Me.TextBoxZhengWen1 = New System.Windows.Forms.TextBox
        Me.TextBoxShouJianRen2 = New System.Windows.Forms.TextBox
        Me.TextBoxShouJianRen3 = New System.Windows.Forms.TextBox
        Me.TextBoxShouJianRen6 = New System.Windows.Forms.TextBox
        Me.TextBoxShouJianRen5 = New System.Windows.Forms.TextBox
        Me.TextBoxShouJianRen4 = New System.Windows.Forms.TextBox
        Me.TextBoxShouJianRen9 = New System.Windows.Forms.TextBox
        Me.TextBoxShouJianRen8 = New System.Windows.Forms.TextBox
        Me.TextBoxShouJianRen7 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'ButtonSend
        '
        Me.ButtonSend.Location = New System.Drawing.Point(625, 600)
        Me.ButtonSend.Name = "ButtonSend"
        Me.ButtonSend.Size = New System.Drawing.Size(85, 26)
        Me.ButtonSend.TabIndex = 0
        Me.ButtonSend.Text = "发送邮件"
        Me.ButtonSend.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 14)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "收件人："
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(26, 138)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 14)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "抄送："
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(26, 170)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 14)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "主题："
        '
        'TextBoxShouJianRen1
        '
        Me.TextBoxShouJianRen1.Location = New System.Drawing.Point(73, 48)
        Me.TextBoxShouJianRen1.Name = "TextBoxShouJianRen1"
        Me.TextBoxShouJianRen1.Size = New System.Drawing.Size(215, 23)
        Me.TextBoxShouJianRen1.TabIndex = 5
        '
        'TextBoxChaoSong
        '
        Me.TextBoxChaoSong.Location = New System.Drawing.Point(73, 135)
        Me.TextBoxChaoSong.Name = "TextBoxChaoSong"
        Me.TextBoxChaoSong.Size = New System.Drawing.Size(215, 23)
        Me.TextBoxChaoSong.TabIndex = 6
        '
        'TextBoxZhuTi
        '
        Me.TextBoxZhuTi.Location = New System.Drawing.Point(73, 167)
        Me.TextBoxZhuTi.Name = "TextBoxZhuTi"
        Me.TextBoxZhuTi.Size = New System.Drawing.Size(637, 23)
        Me.TextBoxZhuTi.TabIndex = 7
        Me.TextBoxZhuTi.Text = "分享一个小软件CEDA（化工设备设计助手）"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(73, 207)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(637, 376)
        Me.TextBox5.TabIndex = 9
        '
        'TextBoxZhengWen2
        '
        Me.TextBoxZhengWen2.BackColor = System.Drawing.Color.White
        Me.TextBoxZhengWen2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxZhengWen2.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TextBoxZhengWen2.Location = New System.Drawing.Point(82, 314)
        Me.TextBoxZhengWen2.Multiline = True
        Me.TextBoxZhengWen2.Name = "TextBoxZhengWen2"
        Me.TextBoxZhengWen2.ReadOnly = True
        Me.TextBoxZhengWen2.Size = New System.Drawing.Size(616, 257)
        Me.TextBoxZhengWen2.TabIndex = 10
        '
        'TextBoxZhengWen1
        '
        Me.TextBoxZhengWen1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxZhengWen1.Location = New System.Drawing.Point(82, 213)
        Me.TextBoxZhengWen1.Multiline = True
        Me.TextBoxZhengWen1.Name = "TextBoxZhengWen1"
        Me.TextBoxZhengWen1.Size = New System.Drawing.Size(614, 95)
        Me.TextBoxZhengWen1.TabIndex = 11
        '
        'TextBoxShouJianRen2
        '
        Me.TextBoxShouJianRen2.Location = New System.Drawing.Point(294, 49)
        Me.TextBoxShouJianRen2.Name = "TextBoxShouJianRen2"
        Me.TextBoxShouJianRen2.Size = New System.Drawing.Size(204, 23)
        Me.TextBoxShouJianRen2.TabIndex = 12
        '
        'TextBoxShouJianRen3
        '
        Me.TextBoxShouJianRen3.Location = New System.Drawing.Point(504, 49)
        Me.TextBoxShouJianRen3.Name = "TextBoxShouJianRen3"
        Me.TextBoxShouJianRen3.Size = New System.Drawing.Size(206, 23)
        Me.TextBoxShouJianRen3.TabIndex = 13
        '
        'TextBoxShouJianRen6
        '
        Me.TextBoxShouJianRen6.Location = New System.Drawing.Point(504, 78)
        Me.TextBoxShouJianRen6.Name = "TextBoxShouJianRen6"
        Me.TextBoxShouJianRen6.Size = New System.Drawing.Size(206, 23)
        Me.TextBoxShouJianRen6.TabIndex = 16
        '
        'TextBoxShouJianRen5
        '
        Me.TextBoxShouJianRen5.Location = New System.Drawing.Point(294, 78)
        Me.TextBoxShouJianRen5.Name = "TextBoxShouJianRen5"
        Me.TextBoxShouJianRen5.Size = New System.Drawing.Size(204, 23)
        Me.TextBoxShouJianRen5.TabIndex = 15
        '
        'TextBoxShouJianRen4
        '
        Me.TextBoxShouJianRen4.Location = New System.Drawing.Point(73, 77)
        Me.TextBoxShouJianRen4.Name = "TextBoxShouJianRen4"
        Me.TextBoxShouJianRen4.Size = New System.Drawing.Size(215, 23)
        Me.TextBoxShouJianRen4.TabIndex = 14
        '
        'TextBoxShouJianRen9
        '
        Me.TextBoxShouJianRen9.Location = New System.Drawing.Point(504, 107)
        Me.TextBoxShouJianRen9.Name = "TextBoxShouJianRen9"
        Me.TextBoxShouJianRen9.Size = New System.Drawing.Size(206, 23)
        Me.TextBoxShouJianRen9.TabIndex = 19
        '
        'TextBoxShouJianRen8
        '
        Me.TextBoxShouJianRen8.Location = New System.Drawing.Point(294, 107)
        Me.TextBoxShouJianRen8.Name = "TextBoxShouJianRen8"
        Me.TextBoxShouJianRen8.Size = New System.Drawing.Size(204, 23)
        Me.TextBoxShouJianRen8.TabIndex = 18
        '
        'TextBoxShouJianRen7
        '
        Me.TextBoxShouJianRen7.Location = New System.Drawing.Point(73, 106)
        Me.TextBoxShouJianRen7.Name = "TextBoxShouJianRen7"
        Me.TextBoxShouJianRen7.Size = New System.Drawing.Size(215, 23)
        Me.TextBoxShouJianRen7.TabIndex = 17
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(70, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(546, 14)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "每次最多可推荐给9位朋友，每格填写一个邮箱，您也可抄送自己的邮箱确认发送成功。"
        '
        '推荐
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(736, 634)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBoxShouJianRen9)
        Me.Controls.Add(Me.TextBoxShouJianRen8)
        Me.Controls.Add(Me.TextBoxShouJianRen7)
        Me.Controls.Add(Me.TextBoxShouJianRen6)
        Me.Controls.Add(Me.TextBoxShouJianRen5)
        Me.Controls.Add(Me.TextBoxShouJianRen4)
        Me.Controls.Add(Me.TextBoxShouJianRen3)
        Me.Controls.Add(Me.TextBoxShouJianRen2)
        Me.Controls.Add(Me.TextBoxZhengWen1)
        Me.Controls.Add(Me.TextBoxZhengWen2)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBoxZhuTi)
        Me.Controls.Add(Me.TextBoxChaoSong)
        Me.Controls.Add(Me.TextBoxShouJianRen1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonSend)
        Me.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ForeColor = System.Drawing.Color.Blue
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(744, 668)
        Me.MinimumSize = New System.Drawing.Size(744, 668)
        Me.Name = "推荐"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "推荐CDEA给您的朋友"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonSend As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxShouJianRen1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxChaoSong As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxZhuTi As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxZhengWen2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxZhengWen1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxShouJianRen2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxShouJianRen3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxShouJianRen6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxShouJianRen5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxShouJianRen4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxShouJianRen9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxShouJianRen8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxShouJianRen7 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
