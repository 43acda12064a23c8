<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 插值计算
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
        Me.TextBoxX1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBoxY1 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBoxX2 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBoxY2 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBoxX = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBoxY = New System.Windows.Forms.TextBox
        Me.ButtonJiSuan = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Text = "x1:"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        '
        'TextBoxX1
        '
        Me.TextBoxX1.Location = New System.Drawing.Point(50, 12)
        Me.TextBoxX1.Size = New System.Drawing.Size(120, 21)
        Me.TextBoxX1.Name = "TextBoxX1"
        Me.TextBoxX1.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(190, 15)
        Me.Label2.Text = "y1:"
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        '
        'TextBoxY1
        '
        Me.TextBoxY1.Location = New System.Drawing.Point(228, 12)
        Me.TextBoxY1.Size = New System.Drawing.Size(120, 21)
        Me.TextBoxY1.Name = "TextBoxY1"
        Me.TextBoxY1.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 45)
        Me.Label3.Text = "x2:"
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 4
        '
        'TextBoxX2
        '
        Me.TextBoxX2.Location = New System.Drawing.Point(50, 42)
        Me.TextBoxX2.Size = New System.Drawing.Size(120, 21)
        Me.TextBoxX2.Name = "TextBoxX2"
        Me.TextBoxX2.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(190, 45)
        Me.Label4.Text = "y2:"
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 6
        '
        'TextBoxY2
        '
        Me.TextBoxY2.Location = New System.Drawing.Point(228, 42)
        Me.TextBoxY2.Size = New System.Drawing.Size(120, 21)
        Me.TextBoxY2.Name = "TextBoxY2"
        Me.TextBoxY2.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 75)
        Me.Label5.Text = "x:"
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 8
        '
        'TextBoxX
        '
        Me.TextBoxX.Location = New System.Drawing.Point(50, 72)
        Me.TextBoxX.Size = New System.Drawing.Size(120, 21)
        Me.TextBoxX.Name = "TextBoxX"
        Me.TextBoxX.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(190, 75)
        Me.Label6.Text = "y:"
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 10
        '
        'TextBoxY
        '
        Me.TextBoxY.Location = New System.Drawing.Point(228, 72)
        Me.TextBoxY.Size = New System.Drawing.Size(120, 21)
        Me.TextBoxY.ReadOnly = True
        Me.TextBoxY.Name = "TextBoxY"
        Me.TextBoxY.TabIndex = 11
        '
        'ButtonJiSuan
        '
        Me.ButtonJiSuan.Location = New System.Drawing.Point(12, 105)
        Me.ButtonJiSuan.Size = New System.Drawing.Size(90, 25)
        Me.ButtonJiSuan.Text = "计算"
        Me.ButtonJiSuan.UseVisualStyleBackColor = True
        Me.ButtonJiSuan.Name = "ButtonJiSuan"
        Me.ButtonJiSuan.TabIndex = 12
        '
        '插值计算
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(365, 142)
        Me.Controls.Add(Me.ButtonJiSuan)
        Me.Controls.Add(Me.TextBoxY)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBoxX)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBoxY2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBoxX2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBoxY1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBoxX1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "插值计算"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "插值计算"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxX1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxY1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxX2 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxY2 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxX As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxY As System.Windows.Forms.TextBox
    Friend WithEvents ButtonJiSuan As System.Windows.Forms.Button
End Class
