<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GB150数据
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GB150数据))
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.RadioButton21DuanJian = New System.Windows.Forms.RadioButton
        Me.RadioButton21GuanCai = New System.Windows.Forms.RadioButton
        Me.RadioButton21BanCai = New System.Windows.Forms.RadioButton
        Me.ComboBox21CaiLiao = New System.Windows.Forms.ComboBox
        Me.DataGridView = New System.Windows.Forms.DataGridView
        Me.GroupBox15.SuspendLayout()
        CType(Me.DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.RadioButton21DuanJian)
        Me.GroupBox15.Controls.Add(Me.RadioButton21GuanCai)
        Me.GroupBox15.Controls.Add(Me.RadioButton21BanCai)
        Me.GroupBox15.Location = New System.Drawing.Point(12, 23)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(233, 45)
        Me.GroupBox15.TabIndex = 30
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "材料类型"
        '
        'RadioButton21DuanJian
        '
        Me.RadioButton21DuanJian.AutoSize = True
        Me.RadioButton21DuanJian.Location = New System.Drawing.Point(157, 23)
        Me.RadioButton21DuanJian.Name = "RadioButton21DuanJian"
        Me.RadioButton21DuanJian.Size = New System.Drawing.Size(53, 18)
        Me.RadioButton21DuanJian.TabIndex = 2
        Me.RadioButton21DuanJian.Text = "锻件"
        Me.RadioButton21DuanJian.UseVisualStyleBackColor = True
        '
        'RadioButton21GuanCai
        '
        Me.RadioButton21GuanCai.AutoSize = True
        Me.RadioButton21GuanCai.Location = New System.Drawing.Point(83, 23)
        Me.RadioButton21GuanCai.Name = "RadioButton21GuanCai"
        Me.RadioButton21GuanCai.Size = New System.Drawing.Size(53, 18)
        Me.RadioButton21GuanCai.TabIndex = 1
        Me.RadioButton21GuanCai.Text = "管材"
        Me.RadioButton21GuanCai.UseVisualStyleBackColor = True
        '
        'RadioButton21BanCai
        '
        Me.RadioButton21BanCai.AutoSize = True
        Me.RadioButton21BanCai.Location = New System.Drawing.Point(14, 23)
        Me.RadioButton21BanCai.Name = "RadioButton21BanCai"
        Me.RadioButton21BanCai.Size = New System.Drawing.Size(53, 18)
        Me.RadioButton21BanCai.TabIndex = 0
        Me.RadioButton21BanCai.Text = "板材"
        Me.RadioButton21BanCai.UseVisualStyleBackColor = True
        '
        'ComboBox21CaiLiao
        '
        Me.ComboBox21CaiLiao.FormattingEnabled = True
        Me.ComboBox21CaiLiao.Location = New System.Drawing.Point(264, 42)
        Me.ComboBox21CaiLiao.Name = "ComboBox21CaiLiao"
        Me.ComboBox21CaiLiao.Size = New System.Drawing.Size(230, 22)
        Me.ComboBox21CaiLiao.TabIndex = 29
        Me.ComboBox21CaiLiao.Text = "选择材料"
        '
        'DataGridView
        '
        Me.DataGridView.AllowUserToAddRows = False
        Me.DataGridView.AllowUserToDeleteRows = False
        Me.DataGridView.AllowUserToResizeRows = False
        Me.DataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.DataGridView.BackgroundColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.Transparent
        DataGridViewCellStyle5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.MenuHighlight
        DataGridViewCellStyle5.Format = "N1"
        DataGridViewCellStyle5.NullValue = Nothing
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DataGridView.GridColor = System.Drawing.SystemColors.InactiveCaption
        Me.DataGridView.Location = New System.Drawing.Point(12, 85)
        Me.DataGridView.MultiSelect = False
        Me.DataGridView.Name = "DataGridView"
        Me.DataGridView.ReadOnly = True
        Me.DataGridView.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.DataGridView.RowHeadersVisible = False
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle6.NullValue = Nothing
        Me.DataGridView.RowsDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView.RowTemplate.Height = 23
        Me.DataGridView.ShowEditingIcon = False
        Me.DataGridView.Size = New System.Drawing.Size(968, 589)
        Me.DataGridView.TabIndex = 49
        '
        'GB150数据
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(992, 686)
        Me.Controls.Add(Me.DataGridView)
        Me.Controls.Add(Me.GroupBox15)
        Me.Controls.Add(Me.ComboBox21CaiLiao)
        Me.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "GB150数据"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GB150-98钢板、钢管、锻件许用应力数据"
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton21DuanJian As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton21GuanCai As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton21BanCai As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBox21CaiLiao As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridView As System.Windows.Forms.DataGridView
End Class
