<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 隔板槽面积计算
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ComboBoxBuJu = New System.Windows.Forms.ComboBox
        Me.PictureBoxBuJu = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBoxNPie1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBoxS = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBoxSn = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBoxNPie2 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBoxSnPie = New System.Windows.Forms.TextBox
        Me.ButtonJiSuan = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBoxAd = New System.Windows.Forms.TextBox
        CType(Me.PictureBoxBuJu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ComboBoxBuJu
        '
        Me.ComboBoxBuJu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBuJu.FormattingEnabled = True
        Me.ComboBoxBuJu.Items.AddRange(New Object() {"二管程三角形排列", "二管程正方形排列", "二管程转角三角形排列", "二管程转角正方形排列", "四管程正三角形排列", "四管程正方形排列", "四管程转角三角形排列", "四管程转角正方形排列"})
        Me.ComboBoxBuJu.Location = New System.Drawing.Point(12, 12)
        Me.ComboBoxBuJu.Size = New System.Drawing.Size(200, 20)
        Me.ComboBoxBuJu.Name = "ComboBoxBuJu"
        Me.ComboBoxBuJu.TabIndex = 0
        '
        'PictureBoxBuJu
        '
        Me.PictureBoxBuJu.BackColor = System.Drawing.Color.White
        Me.PictureBoxBuJu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxBuJu.Location = New System.Drawing.Point(230, 12)
        Me.PictureBoxBuJu.Size = New System.Drawing.Size(300, 260)
        Me.PictureBoxBuJu.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxBuJu.TabStop = False
        Me.PictureBoxBuJu.Name = "PictureBoxBuJu"
        Me.PictureBoxBuJu.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 50)
        Me.Label1.Text = "n′ (隔板槽一侧的管数):"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 2
        '
        'TextBoxNPie1
        '
        Me.TextBoxNPie1.Location = New System.Drawing.Point(12, 68)
        Me.TextBoxNPie1.Size = New System.Drawing.Size(200, 21)
        Me.TextBoxNPie1.Name = "TextBoxNPie1"
        Me.TextBoxNPie1.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 96)
        Me.Label2.Text = "S (管间距, mm):"
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 4
        '
        'TextBoxS
        '
        Me.TextBoxS.Location = New System.Drawing.Point(12, 114)
        Me.TextBoxS.Size = New System.Drawing.Size(200, 21)
        Me.TextBoxS.Name = "TextBoxS"
        Me.TextBoxS.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 142)
        Me.Label3.Text = "Sn (隔板槽两侧相邻管中心距, mm):"
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 6
        '
        'TextBoxSn
        '
        Me.TextBoxSn.Location = New System.Drawing.Point(12, 160)
        Me.TextBoxSn.Size = New System.Drawing.Size(200, 21)
        Me.TextBoxSn.Name = "TextBoxSn"
        Me.TextBoxSn.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 188)
        Me.Label4.Text = "n″ (第二隔板槽一侧的管数):"
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 8
        '
        'TextBoxNPie2
        '
        Me.TextBoxNPie2.Location = New System.Drawing.Point(12, 206)
        Me.TextBoxNPie2.Size = New System.Drawing.Size(200, 21)
        Me.TextBoxNPie2.Enabled = False
        Me.TextBoxNPie2.Name = "TextBoxNPie2"
        Me.TextBoxNPie2.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 234)
        Me.Label5.Text = "Sn′ (第二隔板槽两侧相邻管中心距, mm):"
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 10
        '
        'TextBoxSnPie
        '
        Me.TextBoxSnPie.Location = New System.Drawing.Point(12, 252)
        Me.TextBoxSnPie.Size = New System.Drawing.Size(200, 21)
        Me.TextBoxSnPie.Enabled = False
        Me.TextBoxSnPie.Name = "TextBoxSnPie"
        Me.TextBoxSnPie.TabIndex = 11
        '
        'ButtonJiSuan
        '
        Me.ButtonJiSuan.Location = New System.Drawing.Point(12, 286)
        Me.ButtonJiSuan.Size = New System.Drawing.Size(90, 25)
        Me.ButtonJiSuan.Text = "计算"
        Me.ButtonJiSuan.UseVisualStyleBackColor = True
        Me.ButtonJiSuan.Name = "ButtonJiSuan"
        Me.ButtonJiSuan.TabIndex = 12
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(110, 291)
        Me.Label6.Text = "Ad (mm²):"
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 13
        '
        'TextBoxAd
        '
        Me.TextBoxAd.Location = New System.Drawing.Point(180, 288)
        Me.TextBoxAd.Size = New System.Drawing.Size(150, 21)
        Me.TextBoxAd.ReadOnly = True
        Me.TextBoxAd.Name = "TextBoxAd"
        Me.TextBoxAd.TabIndex = 14
        '
        '隔板槽面积计算
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(545, 325)
        Me.Controls.Add(Me.TextBoxAd)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ButtonJiSuan)
        Me.Controls.Add(Me.TextBoxSnPie)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBoxNPie2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBoxSn)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBoxS)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBoxNPie1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBoxBuJu)
        Me.Controls.Add(Me.ComboBoxBuJu)
        Me.Name = "隔板槽面积计算"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "隔板槽面积Ad计算"
        CType(Me.PictureBoxBuJu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ComboBoxBuJu As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBoxBuJu As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNPie1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxS As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSn As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNPie2 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSnPie As System.Windows.Forms.TextBox
    Friend WithEvents ButtonJiSuan As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAd As System.Windows.Forms.TextBox
End Class
