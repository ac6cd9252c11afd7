<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmJPSZ
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Tools = New System.Windows.Forms.ToolStrip()
        Me.cboLX = New System.Windows.Forms.ToolStripComboBox()
        Me.txtCX = New System.Windows.Forms.ToolStripTextBox()
        Me.tsbFind = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbAdd = New System.Windows.Forms.ToolStripButton()
        Me.tsbEdit = New System.Windows.Forms.ToolStripButton()
        Me.tsbDel = New System.Windows.Forms.ToolStripButton()
        Me.tsbExcel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbClose = New System.Windows.Forms.ToolStripButton()
        Me.grbInfo = New System.Windows.Forms.GroupBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtBM = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtMC = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.cboJF = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtSL = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.cboBZ = New System.Windows.Forms.ComboBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.cboZT = New System.Windows.Forms.ComboBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtCZY = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.dtpRQ = New System.Windows.Forms.DateTimePicker()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.dgvInfo = New System.Windows.Forms.DataGridView()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tools.SuspendLayout()
        Me.grbInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tools
        '
        Me.Tools.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cboLX, Me.txtCX, Me.tsbFind, Me.ToolStripSeparator2, Me.tsbAdd, Me.tsbEdit, Me.tsbDel, Me.tsbExcel, Me.ToolStripSeparator1, Me.tsbClose})
        Me.Tools.Location = New System.Drawing.Point(0, 0)
        Me.Tools.Name = "Tools"
        Me.Tools.TabIndex = 0
        '
        'cboLX
        '
        Me.cboLX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLX.Items.AddRange(New Object() {"编码", "名称", "备注", "状态"})
        Me.cboLX.Name = "cboLX"
        '
        'txtCX
        '
        Me.txtCX.Name = "txtCX"
        Me.txtCX.Size = New System.Drawing.Size(120, 25)
        Me.txtCX.TextBox.MinimumSize = New System.Drawing.Size(120, 0)
        '
        'tsbFind
        '
        Me.tsbFind.Name = "tsbFind"
        Me.tsbFind.Text = "查找"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'tsbAdd
        '
        Me.tsbAdd.Name = "tsbAdd"
        Me.tsbAdd.Text = "新增"
        '
        'tsbEdit
        '
        Me.tsbEdit.Name = "tsbEdit"
        Me.tsbEdit.Text = "修改"
        '
        'tsbDel
        '
        Me.tsbDel.Name = "tsbDel"
        Me.tsbDel.Text = "删除"
        '
        'tsbExcel
        '
        Me.tsbExcel.Name = "tsbExcel"
        Me.tsbExcel.Text = "导出Excel"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'tsbClose
        '
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Text = "关闭"
        '
        'grbInfo
        '
        Me.grbInfo.Controls.Add(Me.Label22)
        Me.grbInfo.Controls.Add(Me.txtBM)
        Me.grbInfo.Controls.Add(Me.Label2)
        Me.grbInfo.Controls.Add(Me.txtMC)
        Me.grbInfo.Controls.Add(Me.Label19)
        Me.grbInfo.Controls.Add(Me.cboJF)
        Me.grbInfo.Controls.Add(Me.Label1)
        Me.grbInfo.Controls.Add(Me.txtSL)
        Me.grbInfo.Controls.Add(Me.Label35)
        Me.grbInfo.Controls.Add(Me.cboBZ)
        Me.grbInfo.Controls.Add(Me.Label37)
        Me.grbInfo.Controls.Add(Me.cboZT)
        Me.grbInfo.Controls.Add(Me.Label38)
        Me.grbInfo.Controls.Add(Me.txtCZY)
        Me.grbInfo.Controls.Add(Me.Label39)
        Me.grbInfo.Controls.Add(Me.dtpRQ)
        Me.grbInfo.Controls.Add(Me.btnSave)
        Me.grbInfo.Controls.Add(Me.btnCancel)
        Me.grbInfo.Dock = System.Windows.Forms.DockStyle.Top
        Me.grbInfo.Location = New System.Drawing.Point(0, 25)
        Me.grbInfo.Name = "grbInfo"
        Me.grbInfo.Size = New System.Drawing.Size(800, 115)
        Me.grbInfo.TabIndex = 1
        Me.grbInfo.TabStop = False
        Me.grbInfo.Text = "奖品信息"
        Me.grbInfo.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Text = "编码"
        Me.Label22.Location = New System.Drawing.Point(12, 24)
        Me.Label22.Name = "Label22"
        '
        'txtBM
        '
        Me.txtBM.Location = New System.Drawing.Point(82, 20)
        Me.txtBM.Name = "txtBM"
        Me.txtBM.Size = New System.Drawing.Size(150, 21)
        Me.txtBM.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Text = "名称"
        Me.Label2.Location = New System.Drawing.Point(252, 24)
        Me.Label2.Name = "Label2"
        '
        'txtMC
        '
        Me.txtMC.Location = New System.Drawing.Point(322, 20)
        Me.txtMC.Name = "txtMC"
        Me.txtMC.Size = New System.Drawing.Size(150, 21)
        Me.txtMC.TabIndex = 3
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Text = "积分"
        Me.Label19.Location = New System.Drawing.Point(492, 24)
        Me.Label19.Name = "Label19"
        '
        'cboJF
        '
        Me.cboJF.FormattingEnabled = True
        Me.cboJF.Items.AddRange(New Object() {"100", "200", "500", "1000"})
        Me.cboJF.Location = New System.Drawing.Point(562, 20)
        Me.cboJF.Name = "cboJF"
        Me.cboJF.Size = New System.Drawing.Size(150, 21)
        Me.cboJF.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Text = "数量"
        Me.Label1.Location = New System.Drawing.Point(12, 54)
        Me.Label1.Name = "Label1"
        '
        'txtSL
        '
        Me.txtSL.Location = New System.Drawing.Point(82, 50)
        Me.txtSL.Name = "txtSL"
        Me.txtSL.Size = New System.Drawing.Size(150, 21)
        Me.txtSL.TabIndex = 5
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Text = "备注"
        Me.Label35.Location = New System.Drawing.Point(252, 54)
        Me.Label35.Name = "Label35"
        '
        'cboBZ
        '
        Me.cboBZ.FormattingEnabled = True
        Me.cboBZ.Location = New System.Drawing.Point(322, 50)
        Me.cboBZ.Name = "cboBZ"
        Me.cboBZ.Size = New System.Drawing.Size(150, 21)
        Me.cboBZ.TabIndex = 6
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Text = "状态"
        Me.Label37.Location = New System.Drawing.Point(492, 54)
        Me.Label37.Name = "Label37"
        '
        'cboZT
        '
        Me.cboZT.FormattingEnabled = True
        Me.cboZT.Location = New System.Drawing.Point(562, 50)
        Me.cboZT.Name = "cboZT"
        Me.cboZT.Size = New System.Drawing.Size(150, 21)
        Me.cboZT.TabIndex = 7
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Text = "操作员"
        Me.Label38.Location = New System.Drawing.Point(12, 84)
        Me.Label38.Name = "Label38"
        '
        'txtCZY
        '
        Me.txtCZY.Location = New System.Drawing.Point(82, 80)
        Me.txtCZY.Name = "txtCZY"
        Me.txtCZY.Size = New System.Drawing.Size(150, 21)
        Me.txtCZY.TabIndex = 8
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Text = "日期"
        Me.Label39.Location = New System.Drawing.Point(252, 84)
        Me.Label39.Name = "Label39"
        '
        'dtpRQ
        '
        Me.dtpRQ.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpRQ.Location = New System.Drawing.Point(322, 80)
        Me.dtpRQ.Name = "dtpRQ"
        Me.dtpRQ.Size = New System.Drawing.Size(150, 21)
        Me.dtpRQ.TabIndex = 9
        '
        'btnSave
        '
        Me.btnSave.Text = "保存"
        Me.btnSave.UseVisualStyleBackColor = True
        Me.btnSave.Location = New System.Drawing.Point(562, 78)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 25)
        Me.btnSave.TabIndex = 10
        '
        'btnCancel
        '
        Me.btnCancel.Text = "取消"
        Me.btnCancel.UseVisualStyleBackColor = True
        Me.btnCancel.Location = New System.Drawing.Point(647, 78)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 25)
        Me.btnCancel.TabIndex = 11
        '
        'dgvInfo
        '
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.AllowUserToDeleteRows = False
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.ReadOnly = True
        Me.dgvInfo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvInfo.Location = New System.Drawing.Point(0, 140)
        Me.dgvInfo.Name = "dgvInfo"
        Me.dgvInfo.Size = New System.Drawing.Size(800, 358)
        Me.dgvInfo.TabIndex = 12
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 498)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(800, 22)
        Me.StatusStrip1.TabIndex = 13
        '
        'FrmJPSZ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 520)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.grbInfo)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Tools)
        Me.Name = "FrmJPSZ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "奖品设置"
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tools.ResumeLayout(False)
        Me.Tools.PerformLayout()
        Me.grbInfo.ResumeLayout(False)
        Me.grbInfo.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents txtSL As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents dtpRQ As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents txtCZY As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Tools As System.Windows.Forms.ToolStrip
    Friend WithEvents cboLX As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents txtCX As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tsbFind As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbExcel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents cboZT As System.Windows.Forms.ComboBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents cboBZ As System.Windows.Forms.ComboBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtBM As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents cboJF As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtMC As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents grbInfo As System.Windows.Forms.GroupBox
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
End Class
