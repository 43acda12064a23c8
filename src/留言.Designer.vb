<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 留言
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBoxZhuTi = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBoxNeiRong = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBoxYouXiang = New System.Windows.Forms.TextBox
        Me.ButtonSend = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Text = "主题:"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        '
        'TextBoxZhuTi
        '
        Me.TextBoxZhuTi.Location = New System.Drawing.Point(90, 12)
        Me.TextBoxZhuTi.Size = New System.Drawing.Size(300, 21)
        Me.TextBoxZhuTi.Name = "TextBoxZhuTi"
        Me.TextBoxZhuTi.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 45)
        Me.Label2.Text = "留言内容:"
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        '
        'TextBoxNeiRong
        '
        Me.TextBoxNeiRong.Location = New System.Drawing.Point(90, 42)
        Me.TextBoxNeiRong.Size = New System.Drawing.Size(300, 150)
        Me.TextBoxNeiRong.Multiline = True
        Me.TextBoxNeiRong.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxNeiRong.Name = "TextBoxNeiRong"
        Me.TextBoxNeiRong.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 205)
        Me.Label3.Text = "您的邮箱:"
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 4
        '
        'TextBoxYouXiang
        '
        Me.TextBoxYouXiang.Location = New System.Drawing.Point(90, 202)
        Me.TextBoxYouXiang.Size = New System.Drawing.Size(300, 21)
        Me.TextBoxYouXiang.Name = "TextBoxYouXiang"
        Me.TextBoxYouXiang.TabIndex = 5
        '
        'ButtonSend
        '
        Me.ButtonSend.Location = New System.Drawing.Point(300, 235)
        Me.ButtonSend.Size = New System.Drawing.Size(90, 25)
        Me.ButtonSend.Text = "发送"
        Me.ButtonSend.UseVisualStyleBackColor = True
        Me.ButtonSend.Name = "ButtonSend"
        Me.ButtonSend.TabIndex = 6
        '
        '留言
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(405, 272)
        Me.Controls.Add(Me.ButtonSend)
        Me.Controls.Add(Me.TextBoxYouXiang)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBoxNeiRong)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBoxZhuTi)
        Me.Controls.Add(Me.Label1)
        Me.Name = "留言"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "给我们留言"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxZhuTi As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNeiRong As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxYouXiang As System.Windows.Forms.TextBox
    Friend WithEvents ButtonSend As System.Windows.Forms.Button
End Class
