<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmJFDH
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tslSave = New System.Windows.Forms.ToolStrip()
        Me.tsbSave = New System.Windows.Forms.ToolStripButton()
        Me.tsbCancel = New System.Windows.Forms.ToolStripButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtHYKH = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtXM = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboXFLX = New System.Windows.Forms.ComboBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.dtpXFRQ = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboJP = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtFZ = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtSL = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtHYJF = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.dtpSHRQ = New System.Windows.Forms.DateTimePicker()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtCZY = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cboBZ = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cboZT = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cboDM = New System.Windows.Forms.ComboBox()
        Me.tslSave.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tslSave
        '
        Me.tslSave.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbSave, Me.tsbCancel})
        Me.tslSave.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.tslSave.Location = New System.Drawing.Point(0, 0)
        Me.tslSave.Name = "tslSave"
        Me.tslSave.TabIndex = 0
        '
        'tsbSave
        '
        Me.tsbSave.Name = "tsbSave"
        Me.tsbSave.Text = "保存"
        '
        'tsbCancel
        '
        Me.tsbCancel.Name = "tsbCancel"
        Me.tsbCancel.Text = "取消"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(560, 40)
        Me.Panel1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("SimSun", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.Text = "会员积分兑换"
        Me.Label1.Location = New System.Drawing.Point(200, 10)
        Me.Label1.Name = "Label1"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtHYKH)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtXM)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.cboXFLX)
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.dtpXFRQ)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.cboJP)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtFZ)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.txtSL)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtHYJF)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.dtpSHRQ)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.txtCZY)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.cboBZ)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.cboZT)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.cboDM)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(0, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(560, 265)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "兑换信息"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Text = "会员卡号"
        Me.Label3.Location = New System.Drawing.Point(12, 24)
        Me.Label3.Name = "Label3"
        '
        'txtHYKH
        '
        Me.txtHYKH.Location = New System.Drawing.Point(82, 20)
        Me.txtHYKH.Name = "txtHYKH"
        Me.txtHYKH.Size = New System.Drawing.Size(150, 21)
        Me.txtHYKH.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Text = "姓名"
        Me.Label4.Location = New System.Drawing.Point(282, 24)
        Me.Label4.Name = "Label4"
        '
        'txtXM
        '
        Me.txtXM.ReadOnly = True
        Me.txtXM.Location = New System.Drawing.Point(352, 20)
        Me.txtXM.Name = "txtXM"
        Me.txtXM.Size = New System.Drawing.Size(150, 21)
        Me.txtXM.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Text = "消费类型"
        Me.Label2.Location = New System.Drawing.Point(12, 54)
        Me.Label2.Name = "Label2"
        '
        'cboXFLX
        '
        Me.cboXFLX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboXFLX.Items.AddRange(New Object() {"积分兑换", "活动兑换"})
        Me.cboXFLX.Location = New System.Drawing.Point(82, 50)
        Me.cboXFLX.Name = "cboXFLX"
        Me.cboXFLX.Size = New System.Drawing.Size(150, 21)
        Me.cboXFLX.TabIndex = 5
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Text = "消费日期"
        Me.Label39.Location = New System.Drawing.Point(282, 54)
        Me.Label39.Name = "Label39"
        '
        'dtpXFRQ
        '
        Me.dtpXFRQ.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpXFRQ.Location = New System.Drawing.Point(352, 50)
        Me.dtpXFRQ.Name = "dtpXFRQ"
        Me.dtpXFRQ.Size = New System.Drawing.Size(150, 21)
        Me.dtpXFRQ.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Text = "奖品"
        Me.Label5.Location = New System.Drawing.Point(12, 84)
        Me.Label5.Name = "Label5"
        '
        'cboJP
        '
        Me.cboJP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboJP.Location = New System.Drawing.Point(82, 80)
        Me.cboJP.Name = "cboJP"
        Me.cboJP.Size = New System.Drawing.Size(150, 21)
        Me.cboJP.TabIndex = 7
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Text = "分值"
        Me.Label6.Location = New System.Drawing.Point(282, 84)
        Me.Label6.Name = "Label6"
        '
        'txtFZ
        '
        Me.txtFZ.ReadOnly = True
        Me.txtFZ.Location = New System.Drawing.Point(352, 80)
        Me.txtFZ.Name = "txtFZ"
        Me.txtFZ.Size = New System.Drawing.Size(150, 21)
        Me.txtFZ.TabIndex = 8
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Text = "数量"
        Me.Label12.Location = New System.Drawing.Point(12, 114)
        Me.Label12.Name = "Label12"
        '
        'txtSL
        '
        Me.txtSL.Text = "1"
        Me.txtSL.Location = New System.Drawing.Point(82, 110)
        Me.txtSL.Name = "txtSL"
        Me.txtSL.Size = New System.Drawing.Size(150, 21)
        Me.txtSL.TabIndex = 9
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Text = "会员积分"
        Me.Label7.Location = New System.Drawing.Point(282, 114)
        Me.Label7.Name = "Label7"
        '
        'txtHYJF
        '
        Me.txtHYJF.ReadOnly = True
        Me.txtHYJF.Location = New System.Drawing.Point(352, 110)
        Me.txtHYJF.Name = "txtHYJF"
        Me.txtHYJF.Size = New System.Drawing.Size(150, 21)
        Me.txtHYJF.TabIndex = 10
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Text = "审核日期"
        Me.Label8.Location = New System.Drawing.Point(12, 144)
        Me.Label8.Name = "Label8"
        '
        'dtpSHRQ
        '
        Me.dtpSHRQ.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpSHRQ.Location = New System.Drawing.Point(82, 140)
        Me.dtpSHRQ.Name = "dtpSHRQ"
        Me.dtpSHRQ.Size = New System.Drawing.Size(150, 21)
        Me.dtpSHRQ.TabIndex = 11
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Text = "操作员"
        Me.Label9.Location = New System.Drawing.Point(282, 144)
        Me.Label9.Name = "Label9"
        '
        'txtCZY
        '
        Me.txtCZY.Location = New System.Drawing.Point(352, 140)
        Me.txtCZY.Name = "txtCZY"
        Me.txtCZY.Size = New System.Drawing.Size(150, 21)
        Me.txtCZY.TabIndex = 12
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Text = "备注"
        Me.Label10.Location = New System.Drawing.Point(12, 174)
        Me.Label10.Name = "Label10"
        '
        'cboBZ
        '
        Me.cboBZ.FormattingEnabled = True
        Me.cboBZ.Location = New System.Drawing.Point(82, 170)
        Me.cboBZ.Name = "cboBZ"
        Me.cboBZ.Size = New System.Drawing.Size(150, 21)
        Me.cboBZ.TabIndex = 13
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Text = "状态"
        Me.Label11.Location = New System.Drawing.Point(282, 174)
        Me.Label11.Name = "Label11"
        '
        'cboZT
        '
        Me.cboZT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboZT.Location = New System.Drawing.Point(352, 170)
        Me.cboZT.Name = "cboZT"
        Me.cboZT.Size = New System.Drawing.Size(150, 21)
        Me.cboZT.TabIndex = 14
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Text = "店面"
        Me.Label18.Location = New System.Drawing.Point(12, 204)
        Me.Label18.Name = "Label18"
        '
        'cboDM
        '
        Me.cboDM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDM.Items.AddRange(New Object() {"总店", "分店"})
        Me.cboDM.Location = New System.Drawing.Point(82, 200)
        Me.cboDM.Name = "cboDM"
        Me.cboDM.Size = New System.Drawing.Size(150, 21)
        Me.cboDM.TabIndex = 15
        '
        'FrmJFDH
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 330)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.tslSave)
        Me.Name = "FrmJFDH"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "积分兑换"
        Me.tslSave.ResumeLayout(False)
        Me.tslSave.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents txtSL As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents tslSave As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents cboZT As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cboBZ As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtCZY As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents dtpSHRQ As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtHYJF As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtFZ As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cboJP As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtXM As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dtpXFRQ As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents cboXFLX As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtHYKH As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents cboDM As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
