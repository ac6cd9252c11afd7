<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmXMZK
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Tools = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.tbLB = New System.Windows.Forms.ToolStripTextBox()
        Me.tsbOpen = New System.Windows.Forms.ToolStripButton()
        Me.tsbLB = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.txtZK = New System.Windows.Forms.ToolStripTextBox()
        Me.tsbZK = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbSave = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.pgbJD = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbClose = New System.Windows.Forms.ToolStripButton()
        Me.clbLB = New System.Windows.Forms.CheckedListBox()
        Me.dgvInfo = New System.Windows.Forms.DataGridView()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tools.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tools
        '
        Me.Tools.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel3, Me.tbLB, Me.tsbOpen, Me.tsbLB, Me.ToolStripSeparator2, Me.ToolStripLabel2, Me.txtZK, Me.tsbZK, Me.ToolStripSeparator1, Me.tsbSave, Me.ToolStripLabel1, Me.pgbJD, Me.ToolStripSeparator3, Me.tsbClose})
        Me.Tools.Location = New System.Drawing.Point(0, 0)
        Me.Tools.Name = "Tools"
        Me.Tools.TabIndex = 0
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Text = "类别"
        '
        'tbLB
        '
        Me.tbLB.Name = "tbLB"
        Me.tbLB.ReadOnly = True
        Me.tbLB.Size = New System.Drawing.Size(150, 25)
        Me.tbLB.TextBox.MinimumSize = New System.Drawing.Size(150, 0)
        '
        'tsbOpen
        '
        Me.tsbOpen.Name = "tsbOpen"
        Me.tsbOpen.Text = "选择类别"
        '
        'tsbLB
        '
        Me.tsbLB.Name = "tsbLB"
        Me.tsbLB.Text = "列出项目"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Text = "折扣"
        '
        'txtZK
        '
        Me.txtZK.Name = "txtZK"
        Me.txtZK.Size = New System.Drawing.Size(50, 25)
        Me.txtZK.TextBox.MinimumSize = New System.Drawing.Size(50, 0)
        '
        'tsbZK
        '
        Me.tsbZK.Name = "tsbZK"
        Me.tsbZK.Text = "设置折扣"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'tsbSave
        '
        Me.tsbSave.Name = "tsbSave"
        Me.tsbSave.Text = "保存"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Text = "进度"
        '
        'pgbJD
        '
        Me.pgbJD.Name = "pgbJD"
        Me.pgbJD.Size = New System.Drawing.Size(100, 22)
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'tsbClose
        '
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Text = "关闭"
        '
        'clbLB
        '
        Me.clbLB.CheckOnClick = True
        Me.clbLB.FormattingEnabled = True
        Me.clbLB.Visible = False
        Me.clbLB.Location = New System.Drawing.Point(35, 25)
        Me.clbLB.Name = "clbLB"
        Me.clbLB.Size = New System.Drawing.Size(150, 164)
        Me.clbLB.TabIndex = 1
        '
        'dgvInfo
        '
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.AllowUserToDeleteRows = False
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Location = New System.Drawing.Point(0, 25)
        Me.dgvInfo.Name = "dgvInfo"
        Me.dgvInfo.Size = New System.Drawing.Size(760, 455)
        Me.dgvInfo.TabIndex = 2
        '
        'FrmXMZK
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 480)
        Me.Controls.Add(Me.clbLB)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.Tools)
        Me.Name = "FrmXMZK"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "项目折扣"
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tools.ResumeLayout(False)
        Me.Tools.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents tsbZK As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tools As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tbLB As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tsbOpen As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbLB As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents txtZK As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents pgbJD As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents clbLB As System.Windows.Forms.CheckedListBox
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
End Class
