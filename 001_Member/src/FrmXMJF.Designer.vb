<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmXMJF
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
        Me.Tools = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.tstPY = New System.Windows.Forms.ToolStripTextBox()
        Me.tsbFind = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbAll = New System.Windows.Forms.ToolStripButton()
        Me.tsbClear = New System.Windows.Forms.ToolStripButton()
        Me.tsbSet = New System.Windows.Forms.ToolStripButton()
        Me.tsbSX = New System.Windows.Forms.ToolStripButton()
        Me.tsbClose = New System.Windows.Forms.ToolStripButton()
        Me.tvInfo = New System.Windows.Forms.TreeView()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.dgvInfo = New System.Windows.Forms.DataGridView()
        Me.状态 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.pgbJD = New System.Windows.Forms.ToolStripProgressBar()
        Me.Tools.SuspendLayout()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tools
        '
        Me.Tools.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.tstPY, Me.tsbFind, Me.ToolStripSeparator1, Me.tsbAll, Me.tsbClear, Me.tsbSet, Me.tsbSX, Me.tsbClose})
        Me.Tools.Location = New System.Drawing.Point(0, 0)
        Me.Tools.Name = "Tools"
        Me.Tools.Size = New System.Drawing.Size(784, 25)
        Me.Tools.TabIndex = 0
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Text = "科目值"
        '
        'tstPY
        '
        Me.tstPY.Name = "tstPY"
        Me.tstPY.Size = New System.Drawing.Size(120, 25)
        Me.tstPY.TextBox.MinimumSize = New System.Drawing.Size(120, 0)
        '
        'tsbFind
        '
        Me.tsbFind.Name = "tsbFind"
        Me.tsbFind.Text = "查找"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'tsbAll
        '
        Me.tsbAll.Name = "tsbAll"
        Me.tsbAll.Text = "全选"
        '
        'tsbClear
        '
        Me.tsbClear.Name = "tsbClear"
        Me.tsbClear.Text = "全清"
        '
        'tsbSet
        '
        Me.tsbSet.Name = "tsbSet"
        Me.tsbSet.Text = "设置"
        '
        'tsbSX
        '
        Me.tsbSX.Name = "tsbSX"
        Me.tsbSX.Text = "刷新"
        '
        'tsbClose
        '
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Text = "关闭"
        '
        'tvInfo
        '
        Me.tvInfo.Dock = System.Windows.Forms.DockStyle.Left
        Me.tvInfo.HideSelection = False
        Me.tvInfo.Location = New System.Drawing.Point(0, 25)
        Me.tvInfo.Name = "tvInfo"
        Me.tvInfo.Size = New System.Drawing.Size(220, 515)
        Me.tvInfo.TabIndex = 1
        '
        'Splitter1
        '
        Me.Splitter1.Location = New System.Drawing.Point(220, 25)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(3, 515)
        Me.Splitter1.TabStop = False
        '
        'dgvInfo
        '
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.AllowUserToDeleteRows = False
        Me.dgvInfo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.状态})
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Location = New System.Drawing.Point(223, 25)
        Me.dgvInfo.Name = "dgvInfo"
        Me.dgvInfo.Size = New System.Drawing.Size(561, 515)
        Me.dgvInfo.TabIndex = 2
        '
        '状态
        '
        Me.状态.DataPropertyName = "状态"
        Me.状态.HeaderText = "状态"
        Me.状态.Name = "状态"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.pgbJD})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 540)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(784, 22)
        Me.StatusStrip1.TabIndex = 3
        '
        'pgbJD
        '
        Me.pgbJD.Name = "pgbJD"
        Me.pgbJD.Size = New System.Drawing.Size(200, 16)
        '
        'FrmXMJF
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.tvInfo)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Tools)
        Me.Name = "FrmXMJF"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "科目分配"
        Me.Tools.ResumeLayout(False)
        Me.Tools.PerformLayout()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents 状态 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents tvInfo As System.Windows.Forms.TreeView
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents pgbJD As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents Tools As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tstPY As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tsbFind As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbAll As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClear As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSet As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSX As System.Windows.Forms.ToolStripButton
End Class
