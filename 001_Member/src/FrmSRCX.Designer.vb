<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSRCX
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tstDay = New System.Windows.Forms.ToolStripTextBox()
        Me.tsbFind = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.tstSR = New System.Windows.Forms.ToolStripTextBox()
        Me.tsbSR = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbExcel = New System.Windows.Forms.ToolStripButton()
        Me.tsbClose = New System.Windows.Forms.ToolStripButton()
        Me.dgvInfo = New System.Windows.Forms.DataGridView()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tstDay, Me.tsbFind, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.tstSR, Me.tsbSR, Me.ToolStripSeparator2, Me.tsbExcel, Me.tsbClose})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.TabIndex = 0
        '
        'tstDay
        '
        Me.tstDay.Name = "tstDay"
        Me.tstDay.Size = New System.Drawing.Size(50, 25)
        Me.tstDay.Text = "7"
        Me.tstDay.TextBox.MinimumSize = New System.Drawing.Size(50, 0)
        '
        'tsbFind
        '
        Me.tsbFind.Name = "tsbFind"
        Me.tsbFind.Text = "天内过生日"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Text = "生日(月-日)"
        '
        'tstSR
        '
        Me.tstSR.Name = "tstSR"
        Me.tstSR.Size = New System.Drawing.Size(60, 25)
        Me.tstSR.TextBox.MinimumSize = New System.Drawing.Size(60, 0)
        '
        'tsbSR
        '
        Me.tsbSR.Name = "tsbSR"
        Me.tsbSR.Text = "查询"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'tsbExcel
        '
        Me.tsbExcel.Name = "tsbExcel"
        Me.tsbExcel.Text = "导出Excel"
        '
        'tsbClose
        '
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Text = "关闭"
        '
        'dgvInfo
        '
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.AllowUserToDeleteRows = False
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.ReadOnly = True
        Me.dgvInfo.Location = New System.Drawing.Point(0, 25)
        Me.dgvInfo.Name = "dgvInfo"
        Me.dgvInfo.Size = New System.Drawing.Size(760, 455)
        Me.dgvInfo.TabIndex = 1
        '
        'FrmSRCX
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 480)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "FrmSRCX"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "会员生日查询"
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tstDay As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tsbFind As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tstSR As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tsbSR As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbExcel As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView

End Class
