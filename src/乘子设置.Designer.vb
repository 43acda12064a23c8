<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 乘子设置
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
        Me.DataGridViewChengZi = New System.Windows.Forms.DataGridView
        Me.Label1 = New System.Windows.Forms.Label
        Me.ButtonBaoCun = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'DataGridViewChengZi
        '
        Me.DataGridViewChengZi.AllowUserToAddRows = False
        Me.DataGridViewChengZi.AllowUserToDeleteRows = False
        Me.DataGridViewChengZi.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {New System.Windows.Forms.DataGridViewTextBoxColumn With {.HeaderText = "值0"}, New System.Windows.Forms.DataGridViewTextBoxColumn With {.HeaderText = "值1"}, New System.Windows.Forms.DataGridViewTextBoxColumn With {.HeaderText = "值2"}, New System.Windows.Forms.DataGridViewTextBoxColumn With {.HeaderText = "值3"}, New System.Windows.Forms.DataGridViewTextBoxColumn With {.HeaderText = "值4"}, New System.Windows.Forms.DataGridViewTextBoxColumn With {.HeaderText = "值5"}})
        Me.DataGridViewChengZi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewChengZi.RowHeadersWidth = 70
        Me.DataGridViewChengZi.Location = New System.Drawing.Point(12, 12)
        Me.DataGridViewChengZi.Size = New System.Drawing.Size(560, 180)
        Me.DataGridViewChengZi.Name = "DataGridViewChengZi"
        Me.DataGridViewChengZi.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 203)
        Me.Label1.Text = "值0为几何组合计算中乘子的初始值，值1～值5为其下拉选项。"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 1
        '
        'ButtonBaoCun
        '
        Me.ButtonBaoCun.Location = New System.Drawing.Point(482, 198)
        Me.ButtonBaoCun.Size = New System.Drawing.Size(90, 25)
        Me.ButtonBaoCun.Text = "保存"
        Me.ButtonBaoCun.UseVisualStyleBackColor = True
        Me.ButtonBaoCun.Name = "ButtonBaoCun"
        Me.ButtonBaoCun.TabIndex = 2
        '
        '乘子设置
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(585, 235)
        Me.Controls.Add(Me.ButtonBaoCun)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridViewChengZi)
        Me.Name = "乘子设置"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "常用系数设置"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridViewChengZi As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonBaoCun As System.Windows.Forms.Button
End Class
