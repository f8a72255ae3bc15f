<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmHJSF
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmHJSF))
        Me.tbBRID = New System.Windows.Forms.TextBox()
        Me.lblNo = New System.Windows.Forms.Label()
        Me.lblNmn = New System.Windows.Forms.Label()
        Me.tbDoctor = New System.Windows.Forms.TextBox()
        Me.btnYS = New System.Windows.Forms.Button()
        Me.dtPick = New System.Windows.Forms.DateTimePicker()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.tbKS = New System.Windows.Forms.TextBox()
        Me.lblKS = New System.Windows.Forms.Label()
        Me.lblDoctorPY = New System.Windows.Forms.Label()
        Me.tbBRPY = New System.Windows.Forms.TextBox()
        Me.tbXMPY = New System.Windows.Forms.TextBox()
        Me.dgdGoodXM = New System.Windows.Forms.DataGridView()
        Me.tbPH = New System.Windows.Forms.TextBox()
        Me.tbDQKC = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tbNm = New System.Windows.Forms.MaskedTextBox()
        Me.tbNo = New System.Windows.Forms.TextBox()
        Me.tbUnit = New System.Windows.Forms.TextBox()
        Me.tbLX = New System.Windows.Forms.TextBox()
        Me.tbZL = New System.Windows.Forms.TextBox()
        Me.tbSum = New System.Windows.Forms.TextBox()
        Me.tbJJ = New System.Windows.Forms.TextBox()
        Me.tbID = New System.Windows.Forms.TextBox()
        Me.dgvInfo = New System.Windows.Forms.DataGridView()
        Me.cmsDel = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmDel = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmSX = New System.Windows.Forms.ToolStripMenuItem()
        Me.tss1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblNm = New System.Windows.Forms.Label()
        Me.tbGG = New System.Windows.Forms.TextBox()
        Me.lblGG = New System.Windows.Forms.Label()
        Me.tbPrice = New System.Windows.Forms.TextBox()
        Me.lblPrice = New System.Windows.Forms.Label()
        Me.lblXMPY = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tbSS = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tbName = New System.Windows.Forms.TextBox()
        Me.lblName = New System.Windows.Forms.Label()
        Me.tbHJ = New System.Windows.Forms.TextBox()
        Me.lblYS = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.chkMX = New System.Windows.Forms.CheckBox()
        Me.chkCF = New System.Windows.Forms.CheckBox()
        Me.chkYY = New System.Windows.Forms.CheckBox()
        Me.chkJG = New System.Windows.Forms.CheckBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.dgdGoodYS = New System.Windows.Forms.DataGridView()
        Me.dgdgoodBR = New System.Windows.Forms.DataGridView()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tlbName = New System.Windows.Forms.ToolStripLabel()
        Me.tsbName = New System.Windows.Forms.ToolStripTextBox()
        Me.tsbBR = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlbTitle = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbYP = New System.Windows.Forms.ToolStripButton()
        Me.tsbJY = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbClear = New System.Windows.Forms.ToolStripButton()
        Me.tsbDel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbExit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.tscFS = New System.Windows.Forms.ToolStripComboBox()
        Me.tbnSave = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.tbnClear = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.tbnReturn = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.tbnClose = New System.Windows.Forms.ToolStripButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lblSum = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtYXQ = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txtZK = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        CType(Me.dgdGoodXM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsDel.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.dgdGoodYS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgdgoodBR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'tbBRID
        '
        Me.tbBRID.Location = New System.Drawing.Point(30, 200)
        Me.tbBRID.Name = "tbBRID"
        Me.tbBRID.Size = New System.Drawing.Size(100, 21)
        Me.tbBRID.TabIndex = 15
        Me.tbBRID.Text = "1"
        Me.tbBRID.Visible = False
        '
        'lblNo
        '
        Me.lblNo.AutoSize = True
        Me.lblNo.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNo.Location = New System.Drawing.Point(65, 3)
        Me.lblNo.Name = "lblNo"
        Me.lblNo.Size = New System.Drawing.Size(0, 23)
        Me.lblNo.TabIndex = 11
        '
        'lblNmn
        '
        Me.lblNmn.AutoSize = True
        Me.lblNmn.Location = New System.Drawing.Point(6, 8)
        Me.lblNmn.Name = "lblNmn"
        Me.lblNmn.Size = New System.Drawing.Size(53, 12)
        Me.lblNmn.TabIndex = 10
        Me.lblNmn.Text = "流水号："
        '
        'tbDoctor
        '
        Me.tbDoctor.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.tbDoctor.Location = New System.Drawing.Point(42, 26)
        Me.tbDoctor.Name = "tbDoctor"
        Me.tbDoctor.Size = New System.Drawing.Size(100, 21)
        Me.tbDoctor.TabIndex = 1
        '
        'btnYS
        '
        Me.btnYS.Image = CType(resources.GetObject("btnYS.Image"), System.Drawing.Image)
        Me.btnYS.Location = New System.Drawing.Point(141, 25)
        Me.btnYS.Name = "btnYS"
        Me.btnYS.Size = New System.Drawing.Size(23, 23)
        Me.btnYS.TabIndex = 17
        Me.btnYS.UseVisualStyleBackColor = True
        '
        'dtPick
        '
        Me.dtPick.CustomFormat = ""
        Me.dtPick.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtPick.Location = New System.Drawing.Point(42, 79)
        Me.dtPick.Name = "dtPick"
        Me.dtPick.Size = New System.Drawing.Size(122, 21)
        Me.dtPick.TabIndex = 13
        '
        'lblDate
        '
        Me.lblDate.AutoSize = True
        Me.lblDate.Location = New System.Drawing.Point(12, 83)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(29, 12)
        Me.lblDate.TabIndex = 12
        Me.lblDate.Text = "日期"
        '
        'tbKS
        '
        Me.tbKS.BackColor = System.Drawing.SystemColors.Window
        Me.tbKS.Location = New System.Drawing.Point(42, 53)
        Me.tbKS.Name = "tbKS"
        Me.tbKS.ReadOnly = True
        Me.tbKS.Size = New System.Drawing.Size(122, 21)
        Me.tbKS.TabIndex = 9
        '
        'lblKS
        '
        Me.lblKS.AutoSize = True
        Me.lblKS.Location = New System.Drawing.Point(12, 57)
        Me.lblKS.Name = "lblKS"
        Me.lblKS.Size = New System.Drawing.Size(29, 12)
        Me.lblKS.TabIndex = 8
        Me.lblKS.Text = "科室"
        '
        'lblDoctorPY
        '
        Me.lblDoctorPY.AutoSize = True
        Me.lblDoctorPY.Location = New System.Drawing.Point(12, 30)
        Me.lblDoctorPY.Name = "lblDoctorPY"
        Me.lblDoctorPY.Size = New System.Drawing.Size(29, 12)
        Me.lblDoctorPY.TabIndex = 6
        Me.lblDoctorPY.Text = "医生"
        '
        'tbBRPY
        '
        Me.tbBRPY.Location = New System.Drawing.Point(42, 2)
        Me.tbBRPY.Name = "tbBRPY"
        Me.tbBRPY.Size = New System.Drawing.Size(100, 21)
        Me.tbBRPY.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.tbBRPY, "输入拼音码，回车即可。")
        '
        'tbXMPY
        '
        Me.tbXMPY.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.tbXMPY.Location = New System.Drawing.Point(53, 26)
        Me.tbXMPY.Name = "tbXMPY"
        Me.tbXMPY.Size = New System.Drawing.Size(108, 21)
        Me.tbXMPY.TabIndex = 0
        '
        'dgdGoodXM
        '
        ' Mono throws painting a grid bound under AllCells: Fill, as the other lists.
        Me.dgdGoodXM.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgdGoodXM.AllowUserToAddRows = False
        Me.dgdGoodXM.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgdGoodXM.Location = New System.Drawing.Point(227, 71)
        Me.dgdGoodXM.Name = "dgdGoodXM"
        Me.dgdGoodXM.ReadOnly = True
        Me.dgdGoodXM.RowHeadersVisible = False
        Me.dgdGoodXM.RowTemplate.Height = 23
        Me.dgdGoodXM.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgdGoodXM.Size = New System.Drawing.Size(535, 174)
        Me.dgdGoodXM.TabIndex = 9
        Me.dgdGoodXM.Visible = False
        '
        'tbPH
        '
        Me.tbPH.Location = New System.Drawing.Point(349, 53)
        Me.tbPH.Name = "tbPH"
        Me.tbPH.Size = New System.Drawing.Size(89, 21)
        Me.tbPH.TabIndex = 6
        '
        'tbDQKC
        '
        Me.tbDQKC.BackColor = System.Drawing.SystemColors.Window
        Me.tbDQKC.Location = New System.Drawing.Point(479, 26)
        Me.tbDQKC.Name = "tbDQKC"
        Me.tbDQKC.ReadOnly = True
        Me.tbDQKC.Size = New System.Drawing.Size(97, 21)
        Me.tbDQKC.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(444, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 12)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "库存"
        '
        'tbNm
        '
        Me.tbNm.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.tbNm.Location = New System.Drawing.Point(53, 53)
        Me.tbNm.Name = "tbNm"
        Me.tbNm.Size = New System.Drawing.Size(108, 21)
        Me.tbNm.TabIndex = 4
        '
        'tbNo
        '
        Me.tbNo.Location = New System.Drawing.Point(480, 80)
        Me.tbNo.Name = "tbNo"
        Me.tbNo.Size = New System.Drawing.Size(103, 21)
        Me.tbNo.TabIndex = 2
        Me.tbNo.Text = "0"
        Me.tbNo.Visible = False
        '
        'tbUnit
        '
        Me.tbUnit.Location = New System.Drawing.Point(349, 26)
        Me.tbUnit.Name = "tbUnit"
        Me.tbUnit.Size = New System.Drawing.Size(89, 21)
        Me.tbUnit.TabIndex = 2
        '
        'tbLX
        '
        Me.tbLX.Location = New System.Drawing.Point(500, 80)
        Me.tbLX.Name = "tbLX"
        Me.tbLX.Size = New System.Drawing.Size(72, 21)
        Me.tbLX.TabIndex = 15
        Me.tbLX.Visible = False
        '
        'tbZL
        '
        Me.tbZL.Location = New System.Drawing.Point(500, 80)
        Me.tbZL.Name = "tbZL"
        Me.tbZL.Size = New System.Drawing.Size(60, 21)
        Me.tbZL.TabIndex = 14
        Me.tbZL.Visible = False
        '
        'tbSum
        '
        Me.tbSum.Location = New System.Drawing.Point(500, 80)
        Me.tbSum.Name = "tbSum"
        Me.tbSum.Size = New System.Drawing.Size(72, 21)
        Me.tbSum.TabIndex = 13
        Me.tbSum.Visible = False
        '
        'tbJJ
        '
        Me.tbJJ.Location = New System.Drawing.Point(509, 80)
        Me.tbJJ.Name = "tbJJ"
        Me.tbJJ.Size = New System.Drawing.Size(72, 21)
        Me.tbJJ.TabIndex = 4
        Me.tbJJ.Visible = False
        '
        'tbID
        '
        Me.tbID.Location = New System.Drawing.Point(481, 80)
        Me.tbID.Name = "tbID"
        Me.tbID.Size = New System.Drawing.Size(60, 21)
        Me.tbID.TabIndex = 11
        Me.tbID.Visible = False
        '
        'dgvInfo
        '
        Me.dgvInfo.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvInfo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvInfo.ContextMenuStrip = Me.cmsDel
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Location = New System.Drawing.Point(0, 164)
        Me.dgvInfo.Name = "dgvInfo"
        Me.dgvInfo.ReadOnly = True
        Me.dgvInfo.RowTemplate.Height = 23
        Me.dgvInfo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvInfo.Size = New System.Drawing.Size(913, 273)
        Me.dgvInfo.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.dgvInfo, "右击可以显示快捷操作菜单")
        '
        'cmsDel
        '
        Me.cmsDel.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmDel, Me.tsmAll, Me.tsmSX, Me.tss1, Me.tsbClose})
        Me.cmsDel.Name = "cmsDel"
        Me.cmsDel.Size = New System.Drawing.Size(118, 98)
        '
        'tsmDel
        '
        Me.tsmDel.Image = CType(resources.GetObject("tsmDel.Image"), System.Drawing.Image)
        Me.tsmDel.Name = "tsmDel"
        Me.tsmDel.Size = New System.Drawing.Size(117, 22)
        Me.tsmDel.Text = "删除(&D)"
        '
        'tsmAll
        '
        Me.tsmAll.Image = CType(resources.GetObject("tsmAll.Image"), System.Drawing.Image)
        Me.tsmAll.Name = "tsmAll"
        Me.tsmAll.Size = New System.Drawing.Size(117, 22)
        Me.tsmAll.Text = "清空(&A)"
        '
        'tsmSX
        '
        Me.tsmSX.Image = CType(resources.GetObject("tsmSX.Image"), System.Drawing.Image)
        Me.tsmSX.Name = "tsmSX"
        Me.tsmSX.Size = New System.Drawing.Size(117, 22)
        Me.tsmSX.Text = "刷新(&F)"
        '
        'tss1
        '
        Me.tss1.Name = "tss1"
        Me.tss1.Size = New System.Drawing.Size(114, 6)
        '
        'tsbClose
        '
        Me.tsbClose.Image = CType(resources.GetObject("tsbClose.Image"), System.Drawing.Image)
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Size = New System.Drawing.Size(117, 22)
        Me.tsbClose.Text = "关闭(&C)"
        '
        'lblNm
        '
        Me.lblNm.AutoSize = True
        Me.lblNm.Location = New System.Drawing.Point(6, 57)
        Me.lblNm.Name = "lblNm"
        Me.lblNm.Size = New System.Drawing.Size(41, 12)
        Me.lblNm.TabIndex = 6
        Me.lblNm.Text = "数  量"
        '
        'tbGG
        '
        Me.tbGG.BackColor = System.Drawing.SystemColors.Window
        Me.tbGG.Location = New System.Drawing.Point(206, 26)
        Me.tbGG.Name = "tbGG"
        Me.tbGG.ReadOnly = True
        Me.tbGG.Size = New System.Drawing.Size(100, 21)
        Me.tbGG.TabIndex = 1
        '
        'lblGG
        '
        Me.lblGG.AutoSize = True
        Me.lblGG.Location = New System.Drawing.Point(171, 30)
        Me.lblGG.Name = "lblGG"
        Me.lblGG.Size = New System.Drawing.Size(29, 12)
        Me.lblGG.TabIndex = 4
        Me.lblGG.Text = "规格"
        '
        'tbPrice
        '
        Me.tbPrice.BackColor = System.Drawing.SystemColors.Window
        Me.tbPrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.tbPrice.Location = New System.Drawing.Point(206, 53)
        Me.tbPrice.Name = "tbPrice"
        Me.tbPrice.ReadOnly = True
        Me.tbPrice.Size = New System.Drawing.Size(100, 21)
        Me.tbPrice.TabIndex = 5
        '
        'lblPrice
        '
        Me.lblPrice.AutoSize = True
        Me.lblPrice.Location = New System.Drawing.Point(171, 57)
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Size = New System.Drawing.Size(29, 12)
        Me.lblPrice.TabIndex = 2
        Me.lblPrice.Text = "单价"
        '
        'lblXMPY
        '
        Me.lblXMPY.AutoSize = True
        Me.lblXMPY.Location = New System.Drawing.Point(6, 30)
        Me.lblXMPY.Name = "lblXMPY"
        Me.lblXMPY.Size = New System.Drawing.Size(41, 12)
        Me.lblXMPY.TabIndex = 0
        Me.lblXMPY.Text = "拼音码"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label4.Location = New System.Drawing.Point(19, 83)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(359, 12)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "操作提示：双击可以删除单条药品记录,右击可显示快捷操作菜单。"
        '
        'tbSS
        '
        Me.tbSS.BackColor = System.Drawing.SystemColors.Window
        Me.tbSS.Location = New System.Drawing.Point(195, 9)
        Me.tbSS.Name = "tbSS"
        Me.tbSS.ReadOnly = True
        Me.tbSS.Size = New System.Drawing.Size(65, 21)
        Me.tbSS.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(136, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "实收金额"
        '
        'tbName
        '
        Me.tbName.BackColor = System.Drawing.SystemColors.Window
        Me.tbName.Location = New System.Drawing.Point(455, 9)
        Me.tbName.Name = "tbName"
        Me.tbName.ReadOnly = True
        Me.tbName.Size = New System.Drawing.Size(65, 21)
        Me.tbName.TabIndex = 3
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Location = New System.Drawing.Point(396, 13)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(53, 12)
        Me.lblName.TabIndex = 6
        Me.lblName.Text = "操作人员"
        '
        'tbHJ
        '
        Me.tbHJ.BackColor = System.Drawing.SystemColors.Window
        Me.tbHJ.Location = New System.Drawing.Point(65, 9)
        Me.tbHJ.Name = "tbHJ"
        Me.tbHJ.ReadOnly = True
        Me.tbHJ.Size = New System.Drawing.Size(65, 21)
        Me.tbHJ.TabIndex = 1
        Me.tbHJ.Text = "0.00"
        '
        'lblYS
        '
        Me.lblYS.AutoSize = True
        Me.lblYS.Location = New System.Drawing.Point(6, 13)
        Me.lblYS.Name = "lblYS"
        Me.lblYS.Size = New System.Drawing.Size(53, 12)
        Me.lblYS.TabIndex = 0
        Me.lblYS.Text = "应收金额"
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.chkMX)
        Me.GroupBox3.Controls.Add(Me.chkCF)
        Me.GroupBox3.Controls.Add(Me.chkYY)
        Me.GroupBox3.Controls.Add(Me.chkJG)
        Me.GroupBox3.Location = New System.Drawing.Point(590, 0)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(317, 36)
        Me.GroupBox3.TabIndex = 18
        Me.GroupBox3.TabStop = False
        '
        'chkMX
        '
        Me.chkMX.AutoSize = True
        Me.chkMX.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.chkMX.Location = New System.Drawing.Point(242, 13)
        Me.chkMX.Name = "chkMX"
        Me.chkMX.Size = New System.Drawing.Size(72, 16)
        Me.chkMX.TabIndex = 19
        Me.chkMX.Text = "打印明细"
        Me.chkMX.UseVisualStyleBackColor = True
        '
        'chkCF
        '
        Me.chkCF.AutoSize = True
        Me.chkCF.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.chkCF.Location = New System.Drawing.Point(6, 13)
        Me.chkCF.Name = "chkCF"
        Me.chkCF.Size = New System.Drawing.Size(72, 16)
        Me.chkCF.TabIndex = 18
        Me.chkCF.Text = "处方导入"
        Me.chkCF.UseVisualStyleBackColor = True
        '
        'chkYY
        '
        Me.chkYY.AutoSize = True
        Me.chkYY.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.chkYY.Location = New System.Drawing.Point(164, 13)
        Me.chkYY.Name = "chkYY"
        Me.chkYY.Size = New System.Drawing.Size(72, 16)
        Me.chkYY.TabIndex = 17
        Me.chkYY.Text = "语音播报"
        Me.chkYY.UseVisualStyleBackColor = True
        '
        'chkJG
        '
        Me.chkJG.AutoSize = True
        Me.chkJG.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.chkJG.Location = New System.Drawing.Point(84, 13)
        Me.chkJG.Name = "chkJG"
        Me.chkJG.Size = New System.Drawing.Size(72, 16)
        Me.chkJG.TabIndex = 8
        Me.chkJG.Text = "录入单价"
        Me.chkJG.UseVisualStyleBackColor = True
        '
        'dgdGoodYS
        '
        Me.dgdGoodYS.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgdGoodYS.AllowUserToAddRows = False
        Me.dgdGoodYS.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgdGoodYS.Location = New System.Drawing.Point(42, 71)
        Me.dgdGoodYS.Name = "dgdGoodYS"
        Me.dgdGoodYS.ReadOnly = True
        Me.dgdGoodYS.RowTemplate.Height = 23
        Me.dgdGoodYS.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgdGoodYS.Size = New System.Drawing.Size(328, 174)
        Me.dgdGoodYS.TabIndex = 15
        Me.dgdGoodYS.Visible = False
        '
        'dgdgoodBR
        '
        Me.dgdgoodBR.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgdgoodBR.AllowUserToAddRows = False
        Me.dgdgoodBR.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgdgoodBR.Location = New System.Drawing.Point(42, 22)
        Me.dgdgoodBR.Name = "dgdgoodBR"
        Me.dgdgoodBR.ReadOnly = True
        Me.dgdgoodBR.RowTemplate.Height = 23
        Me.dgdgoodBR.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgdgoodBR.Size = New System.Drawing.Size(483, 223)
        Me.dgdgoodBR.TabIndex = 16
        Me.dgdgoodBR.Visible = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlbName, Me.tsbName, Me.tsbBR, Me.ToolStripSeparator3, Me.tlbTitle, Me.ToolStripSeparator1, Me.tsbYP, Me.tsbJY, Me.ToolStripSeparator2, Me.tsbClear, Me.tsbDel, Me.ToolStripSeparator7, Me.tsbExit})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(913, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tlbName
        '
        Me.tlbName.Name = "tlbName"
        Me.tlbName.Size = New System.Drawing.Size(32, 22)
        Me.tlbName.Text = "姓名"
        '
        'tsbName
        '
        ' Mono lays a ToolStripTextBox out at its text box's preferred width, 0 when empty.
        Me.tsbName.TextBox.MinimumSize = New System.Drawing.Size(100, 0)
        Me.tsbName.Name = "tsbName"
        Me.tsbName.Size = New System.Drawing.Size(100, 25)
        '
        'tsbBR
        '
        Me.tsbBR.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbBR.Image = CType(resources.GetObject("tsbBR.Image"), System.Drawing.Image)
        Me.tsbBR.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbBR.Name = "tsbBR"
        Me.tsbBR.Size = New System.Drawing.Size(23, 22)
        Me.tsbBR.Text = "选择病人"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'tlbTitle
        '
        Me.tlbTitle.Name = "tlbTitle"
        Me.tlbTitle.Size = New System.Drawing.Size(32, 22)
        Me.tlbTitle.Text = "处方"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'tsbYP
        '
        Me.tsbYP.Image = CType(resources.GetObject("tsbYP.Image"), System.Drawing.Image)
        Me.tsbYP.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbYP.Name = "tsbYP"
        Me.tsbYP.Size = New System.Drawing.Size(97, 22)
        Me.tsbYP.Text = "药品项目[F2]"
        '
        'tsbJY
        '
        Me.tsbJY.Image = CType(resources.GetObject("tsbJY.Image"), System.Drawing.Image)
        Me.tsbJY.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbJY.Name = "tsbJY"
        Me.tsbJY.Size = New System.Drawing.Size(97, 22)
        Me.tsbJY.Text = "检查项目[F6]"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'tsbClear
        '
        Me.tsbClear.Image = CType(resources.GetObject("tsbClear.Image"), System.Drawing.Image)
        Me.tsbClear.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbClear.Name = "tsbClear"
        Me.tsbClear.Size = New System.Drawing.Size(68, 22)
        Me.tsbClear.Text = "清除(&B)"
        '
        'tsbDel
        '
        Me.tsbDel.Image = CType(resources.GetObject("tsbDel.Image"), System.Drawing.Image)
        Me.tsbDel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDel.Name = "tsbDel"
        Me.tsbDel.Size = New System.Drawing.Size(69, 22)
        Me.tsbDel.Text = "删除(&D)"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'tsbExit
        '
        Me.tsbExit.Image = CType(resources.GetObject("tsbExit.Image"), System.Drawing.Image)
        Me.tsbExit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbExit.Name = "tsbExit"
        Me.tsbExit.Size = New System.Drawing.Size(104, 22)
        Me.tsbExit.Text = "退出收费[F12]"
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.tscFS, Me.tbnSave, Me.ToolStripSeparator4, Me.tbnClear, Me.ToolStripSeparator5, Me.tbnReturn, Me.ToolStripSeparator6, Me.tbnClose})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 476)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(913, 25)
        Me.ToolStrip2.TabIndex = 3
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(56, 22)
        Me.ToolStripLabel1.Text = "收费方式"
        '
        'tscFS
        '
        Me.tscFS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tscFS.Items.AddRange(New Object() {"普通收费", "记帐收费", "打折优惠"})
        Me.tscFS.Name = "tscFS"
        Me.tscFS.Size = New System.Drawing.Size(121, 25)
        '
        'tbnSave
        '
        Me.tbnSave.Image = CType(resources.GetObject("tbnSave.Image"), System.Drawing.Image)
        Me.tbnSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbnSave.Name = "tbnSave"
        Me.tbnSave.Size = New System.Drawing.Size(109, 22)
        Me.tbnSave.Text = "保存并打印[F9]"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'tbnClear
        '
        Me.tbnClear.Image = CType(resources.GetObject("tbnClear.Image"), System.Drawing.Image)
        Me.tbnClear.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbnClear.Name = "tbnClear"
        Me.tbnClear.Size = New System.Drawing.Size(92, 22)
        Me.tbnClear.Text = "全部删除(&A)"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'tbnReturn
        '
        Me.tbnReturn.Image = CType(resources.GetObject("tbnReturn.Image"), System.Drawing.Image)
        Me.tbnReturn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbnReturn.Name = "tbnReturn"
        Me.tbnReturn.Size = New System.Drawing.Size(104, 22)
        Me.tbnReturn.Text = "重新打印[F10]"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'tbnClose
        '
        Me.tbnClose.Image = CType(resources.GetObject("tbnClose.Image"), System.Drawing.Image)
        Me.tbnClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbnClose.Name = "tbnClose"
        Me.tbnClose.Size = New System.Drawing.Size(104, 22)
        Me.tbnClose.Text = "退出收费[F12]"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.Splitter1)
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 25)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(913, 139)
        Me.Panel1.TabIndex = 17
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.lblSum)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.lblNmn)
        Me.Panel3.Controls.Add(Me.lblNo)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(174, 105)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(739, 34)
        Me.Panel3.TabIndex = 3
        '
        'lblSum
        '
        Me.lblSum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSum.AutoSize = True
        Me.lblSum.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSum.Location = New System.Drawing.Point(636, 3)
        Me.lblSum.Name = "lblSum"
        Me.lblSum.Size = New System.Drawing.Size(48, 23)
        Me.lblSum.TabIndex = 13
        Me.lblSum.Text = "0.00"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(577, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 12)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "总金额："
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtYXQ)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.tbXMPY)
        Me.GroupBox1.Controls.Add(Me.lblXMPY)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.lblPrice)
        Me.GroupBox1.Controls.Add(Me.tbPH)
        Me.GroupBox1.Controls.Add(Me.tbPrice)
        Me.GroupBox1.Controls.Add(Me.tbDQKC)
        Me.GroupBox1.Controls.Add(Me.lblGG)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.tbGG)
        Me.GroupBox1.Controls.Add(Me.tbNm)
        Me.GroupBox1.Controls.Add(Me.lblNm)
        Me.GroupBox1.Controls.Add(Me.tbNo)
        Me.GroupBox1.Controls.Add(Me.tbID)
        Me.GroupBox1.Controls.Add(Me.tbUnit)
        Me.GroupBox1.Controls.Add(Me.tbJJ)
        Me.GroupBox1.Controls.Add(Me.tbLX)
        Me.GroupBox1.Controls.Add(Me.tbSum)
        Me.GroupBox1.Controls.Add(Me.tbZL)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Location = New System.Drawing.Point(174, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(739, 105)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "处方信息"
        '
        'txtYXQ
        '
        Me.txtYXQ.Location = New System.Drawing.Point(479, 53)
        Me.txtYXQ.Name = "txtYXQ"
        Me.txtYXQ.Size = New System.Drawing.Size(97, 21)
        Me.txtYXQ.TabIndex = 30
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(444, 57)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 12)
        Me.Label8.TabIndex = 29
        Me.Label8.Text = "效期"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(315, 57)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 12)
        Me.Label6.TabIndex = 28
        Me.Label6.Text = "批号"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(315, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 12)
        Me.Label5.TabIndex = 26
        Me.Label5.Text = "单位"
        '
        'Splitter1
        '
        Me.Splitter1.Location = New System.Drawing.Point(171, 0)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(3, 139)
        Me.Splitter1.TabIndex = 1
        Me.Splitter1.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.tbDoctor)
        Me.GroupBox4.Controls.Add(Me.btnYS)
        Me.GroupBox4.Controls.Add(Me.tbBRID)
        Me.GroupBox4.Controls.Add(Me.dtPick)
        Me.GroupBox4.Controls.Add(Me.lblDoctorPY)
        Me.GroupBox4.Controls.Add(Me.lblDate)
        Me.GroupBox4.Controls.Add(Me.tbKS)
        Me.GroupBox4.Controls.Add(Me.lblKS)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupBox4.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(171, 139)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "基本信息"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label9.Location = New System.Drawing.Point(12, 113)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(149, 12)
        Me.Label9.TabIndex = 31
        Me.Label9.Text = "注：输入拼音码回车确认。"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.txtZK)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.tbSS)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.tbName)
        Me.Panel2.Controls.Add(Me.tbHJ)
        Me.Panel2.Controls.Add(Me.GroupBox3)
        Me.Panel2.Controls.Add(Me.lblName)
        Me.Panel2.Controls.Add(Me.lblYS)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 437)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(913, 39)
        Me.Panel2.TabIndex = 2
        '
        'txtZK
        '
        Me.txtZK.BackColor = System.Drawing.SystemColors.Window
        Me.txtZK.Location = New System.Drawing.Point(325, 9)
        Me.txtZK.Name = "txtZK"
        Me.txtZK.ReadOnly = True
        Me.txtZK.Size = New System.Drawing.Size(65, 21)
        Me.txtZK.TabIndex = 16
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(266, 13)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 12)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "折扣金额"
        '
        'FrmHJSF
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(913, 501)
        Me.Controls.Add(Me.dgdgoodBR)
        Me.Controls.Add(Me.dgdGoodXM)
        Me.Controls.Add(Me.dgdGoodYS)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.tbBRPY)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Controls.Add(Me.ToolStrip1)
        Me.KeyPreview = True
        Me.Name = "FrmHJSF"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "门诊划价收费"
        CType(Me.dgdGoodXM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsDel.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.dgdGoodYS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgdgoodBR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnYS As System.Windows.Forms.Button
    Friend WithEvents cmsDel As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents lblDoctorPY As System.Windows.Forms.Label
    Friend WithEvents lblGG As System.Windows.Forms.Label
    Friend WithEvents lblKS As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblNm As System.Windows.Forms.Label
    Friend WithEvents lblNmn As System.Windows.Forms.Label
    Friend WithEvents lblPrice As System.Windows.Forms.Label
    Friend WithEvents lblXMPY As System.Windows.Forms.Label
    Friend WithEvents lblYS As System.Windows.Forms.Label
    Friend WithEvents tbDQKC As System.Windows.Forms.TextBox
    Friend WithEvents tbnClear As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbnClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbnReturn As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbnSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlbName As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tlbTitle As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tsbClear As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbBR As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsmAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tss1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents txtYXQ As System.Windows.Forms.TextBox
    Friend WithEvents txtZK As System.Windows.Forms.TextBox
End Class
