<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 欢迎窗体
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
        Me.LabelHuanYing = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'LabelHuanYing
        '
        Me.LabelHuanYing.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelHuanYing.Font = New System.Drawing.Font("宋体", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LabelHuanYing.Name = "LabelHuanYing"
        Me.LabelHuanYing.TabIndex = 0
        Me.LabelHuanYing.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '欢迎窗体
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(420, 220)
        Me.Controls.Add(Me.LabelHuanYing)
        Me.Name = "欢迎窗体"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "欢迎"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelHuanYing As System.Windows.Forms.Label
End Class
