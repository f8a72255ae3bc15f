<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.门诊收费UToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.划价收费ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.票据作废ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripSeparator()
        Me.欠ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.记帐查询ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripSeparator()
        Me.收费员交班ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripSeparator()
        Me.退出ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.入库管理WToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.药品入库RToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.期初库存录入ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.入库查询CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.药品明细帐ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.按供药单位查询ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripSeparator()
        Me.零库存药品整理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.统计查询VToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.日报月报ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.项目损耗ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.药品消耗ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.收费项目收款统计ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.医生工作统计ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.查询销售记录ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.废票查询ToolStripMenuItem = New System.Windows.Forms.ToolStripSeparator()
        Me.收费查询ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.废票查询ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.进销存一览ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.缺货有效期ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.待购药品统计ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.初始设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.病人信息ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.医生ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.科室信息ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.供药单位设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.单位资料ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.收费项目ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.项目类型ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.系统管理XToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.数据备份BToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.数据整理TToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.数据恢复ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.用户管理NToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.权限管理WToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmChangPW = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator()
        Me.系统选项ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.视图VToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.工具栏TToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.状态栏SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.控制面板MToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.窗口WToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.层叠ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.水平平铺ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.垂直平铺ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.排列图标ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.帮助YToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.使用帮助HToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.系统注册RToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.购买协议BToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.关于AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tools = New System.Windows.Forms.ToolStrip()
        Me.tsbHJSF = New System.Windows.Forms.ToolStripButton()
        Me.tsbYPRK = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbBRZL = New System.Windows.Forms.ToolStripButton()
        Me.tsbSFXM = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbSFCX = New System.Windows.Forms.ToolStripButton()
        Me.tsbRKCX = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbBak = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbHelp = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbExit = New System.Windows.Forms.ToolStripButton()
        Me.tpTools = New System.Windows.Forms.TabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser()
        Me.btnOption = New System.Windows.Forms.Button()
        Me.btnBak = New System.Windows.Forms.Button()
        Me.btnKS = New System.Windows.Forms.Button()
        Me.btnDoctor = New System.Windows.Forms.Button()
        Me.btnBRZL = New System.Windows.Forms.Button()
        Me.btnSFXM = New System.Windows.Forms.Button()
        Me.tpSF = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.btnRKCX = New System.Windows.Forms.Button()
        Me.btnYPRK = New System.Windows.Forms.Button()
        Me.btnSFJB = New System.Windows.Forms.Button()
        Me.btnJZSH = New System.Windows.Forms.Button()
        Me.btnSFCX = New System.Windows.Forms.Button()
        Me.btnHJ = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.stsZT = New System.Windows.Forms.StatusStrip()
        Me.tslIE = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tslName = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tslReg = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tslZT = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tslUnit = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tslTime = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.Tools.SuspendLayout()
        Me.tpTools.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.tpSF.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.stsZT.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.门诊收费UToolStripMenuItem, Me.入库管理WToolStripMenuItem, Me.统计查询VToolStripMenuItem, Me.初始设置ToolStripMenuItem, Me.系统管理XToolStripMenuItem, Me.视图VToolStripMenuItem, Me.窗口WToolStripMenuItem, Me.帮助YToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.MdiWindowListItem = Me.窗口WToolStripMenuItem
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.Size = New System.Drawing.Size(818, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '门诊收费UToolStripMenuItem
        '
        Me.门诊收费UToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.划价收费ToolStripMenuItem, Me.票据作废ToolStripMenuItem, Me.ToolStripMenuItem9, Me.欠ToolStripMenuItem, Me.记帐查询ToolStripMenuItem, Me.ToolStripMenuItem10, Me.收费员交班ToolStripMenuItem, Me.ToolStripMenuItem11, Me.退出ToolStripMenuItem})
        Me.门诊收费UToolStripMenuItem.Name = "门诊收费UToolStripMenuItem"
        Me.门诊收费UToolStripMenuItem.Size = New System.Drawing.Size(83, 20)
        Me.门诊收费UToolStripMenuItem.Text = "门诊收费(&F)"
        '
        '划价收费ToolStripMenuItem
        '
        Me.划价收费ToolStripMenuItem.Image = CType(resources.GetObject("划价收费ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.划价收费ToolStripMenuItem.Name = "划价收费ToolStripMenuItem"
        Me.划价收费ToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.划价收费ToolStripMenuItem.Text = "划价收费"
        '
        '票据作废ToolStripMenuItem
        '
        Me.票据作废ToolStripMenuItem.Image = CType(resources.GetObject("票据作废ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.票据作废ToolStripMenuItem.Name = "票据作废ToolStripMenuItem"
        Me.票据作废ToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.票据作废ToolStripMenuItem.Text = "票据作废"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(127, 6)
        '
        '欠ToolStripMenuItem
        '
        Me.欠ToolStripMenuItem.Image = CType(resources.GetObject("欠ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.欠ToolStripMenuItem.Name = "欠ToolStripMenuItem"
        Me.欠ToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.欠ToolStripMenuItem.Text = "记帐收回"
        '
        '记帐查询ToolStripMenuItem
        '
        Me.记帐查询ToolStripMenuItem.Image = CType(resources.GetObject("记帐查询ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.记帐查询ToolStripMenuItem.Name = "记帐查询ToolStripMenuItem"
        Me.记帐查询ToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.记帐查询ToolStripMenuItem.Text = "记帐查询"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(127, 6)
        '
        '收费员交班ToolStripMenuItem
        '
        Me.收费员交班ToolStripMenuItem.Image = CType(resources.GetObject("收费员交班ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.收费员交班ToolStripMenuItem.Name = "收费员交班ToolStripMenuItem"
        Me.收费员交班ToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.收费员交班ToolStripMenuItem.Text = "收费员交班"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(127, 6)
        '
        '退出ToolStripMenuItem
        '
        Me.退出ToolStripMenuItem.Image = CType(resources.GetObject("退出ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.退出ToolStripMenuItem.Name = "退出ToolStripMenuItem"
        Me.退出ToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.退出ToolStripMenuItem.Text = "退出(&Q)"
        '
        '入库管理WToolStripMenuItem
        '
        Me.入库管理WToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.药品入库RToolStripMenuItem, Me.期初库存录入ToolStripMenuItem, Me.ToolStripSeparator3, Me.入库查询CToolStripMenuItem, Me.药品明细帐ToolStripMenuItem, Me.按供药单位查询ToolStripMenuItem, Me.ToolStripMenuItem8, Me.零库存药品整理ToolStripMenuItem})
        Me.入库管理WToolStripMenuItem.Name = "入库管理WToolStripMenuItem"
        Me.入库管理WToolStripMenuItem.Size = New System.Drawing.Size(83, 20)
        Me.入库管理WToolStripMenuItem.Text = "药品管理(&M)"
        '
        '药品入库RToolStripMenuItem
        '
        Me.药品入库RToolStripMenuItem.Image = CType(resources.GetObject("药品入库RToolStripMenuItem.Image"), System.Drawing.Image)
        Me.药品入库RToolStripMenuItem.Name = "药品入库RToolStripMenuItem"
        Me.药品入库RToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.药品入库RToolStripMenuItem.Text = "药品入库(&R)"
        '
        '期初库存录入ToolStripMenuItem
        '
        Me.期初库存录入ToolStripMenuItem.Image = CType(resources.GetObject("期初库存录入ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.期初库存录入ToolStripMenuItem.Name = "期初库存录入ToolStripMenuItem"
        Me.期初库存录入ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.期初库存录入ToolStripMenuItem.Text = "期初库存录入"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(151, 6)
        '
        '入库查询CToolStripMenuItem
        '
        Me.入库查询CToolStripMenuItem.Name = "入库查询CToolStripMenuItem"
        Me.入库查询CToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.入库查询CToolStripMenuItem.Text = "入库查询(&C)"
        '
        '药品明细帐ToolStripMenuItem
        '
        Me.药品明细帐ToolStripMenuItem.Name = "药品明细帐ToolStripMenuItem"
        Me.药品明细帐ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.药品明细帐ToolStripMenuItem.Text = "药品明细帐"
        '
        '按供药单位查询ToolStripMenuItem
        '
        Me.按供药单位查询ToolStripMenuItem.Image = CType(resources.GetObject("按供药单位查询ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.按供药单位查询ToolStripMenuItem.Name = "按供药单位查询ToolStripMenuItem"
        Me.按供药单位查询ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.按供药单位查询ToolStripMenuItem.Text = "按供药单位查询"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(151, 6)
        '
        '零库存药品整理ToolStripMenuItem
        '
        Me.零库存药品整理ToolStripMenuItem.Image = CType(resources.GetObject("零库存药品整理ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.零库存药品整理ToolStripMenuItem.Name = "零库存药品整理ToolStripMenuItem"
        Me.零库存药品整理ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.零库存药品整理ToolStripMenuItem.Text = "零库存药品整理"
        '
        '统计查询VToolStripMenuItem
        '
        Me.统计查询VToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.日报月报ToolStripMenuItem, Me.项目损耗ToolStripMenuItem, Me.药品消耗ToolStripMenuItem, Me.收费项目收款统计ToolStripMenuItem, Me.ToolStripSeparator1, Me.医生工作统计ToolStripMenuItem, Me.查询销售记录ToolStripMenuItem, Me.废票查询ToolStripMenuItem, Me.收费查询ToolStripMenuItem, Me.废票查询ToolStripMenuItem1, Me.ToolStripMenuItem4, Me.进销存一览ToolStripMenuItem, Me.缺货有效期ToolStripMenuItem, Me.待购药品统计ToolStripMenuItem})
        Me.统计查询VToolStripMenuItem.Name = "统计查询VToolStripMenuItem"
        Me.统计查询VToolStripMenuItem.Size = New System.Drawing.Size(89, 20)
        Me.统计查询VToolStripMenuItem.Text = "统计查询((&V)"
        '
        '日报月报ToolStripMenuItem
        '
        Me.日报月报ToolStripMenuItem.Name = "日报月报ToolStripMenuItem"
        Me.日报月报ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.日报月报ToolStripMenuItem.Text = "普通收费统计"
        '
        '项目损耗ToolStripMenuItem
        '
        Me.项目损耗ToolStripMenuItem.Name = "项目损耗ToolStripMenuItem"
        Me.项目损耗ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.项目损耗ToolStripMenuItem.Text = "已结帐收费统计"
        '
        '药品消耗ToolStripMenuItem
        '
        Me.药品消耗ToolStripMenuItem.Name = "药品消耗ToolStripMenuItem"
        Me.药品消耗ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.药品消耗ToolStripMenuItem.Text = "药品毛利统计"
        '
        '收费项目收款统计ToolStripMenuItem
        '
        Me.收费项目收款统计ToolStripMenuItem.Name = "收费项目收款统计ToolStripMenuItem"
        Me.收费项目收款统计ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.收费项目收款统计ToolStripMenuItem.Text = "收费项目收款统计"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(163, 6)
        '
        '医生工作统计ToolStripMenuItem
        '
        Me.医生工作统计ToolStripMenuItem.Name = "医生工作统计ToolStripMenuItem"
        Me.医生工作统计ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.医生工作统计ToolStripMenuItem.Text = "医生工作统计"
        '
        '查询销售记录ToolStripMenuItem
        '
        Me.查询销售记录ToolStripMenuItem.Name = "查询销售记录ToolStripMenuItem"
        Me.查询销售记录ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.查询销售记录ToolStripMenuItem.Text = "查询销售记录"
        '
        '废票查询ToolStripMenuItem
        '
        Me.废票查询ToolStripMenuItem.Name = "废票查询ToolStripMenuItem"
        Me.废票查询ToolStripMenuItem.Size = New System.Drawing.Size(163, 6)
        '
        '收费查询ToolStripMenuItem
        '
        Me.收费查询ToolStripMenuItem.Name = "收费查询ToolStripMenuItem"
        Me.收费查询ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.收费查询ToolStripMenuItem.Text = "收费查询"
        '
        '废票查询ToolStripMenuItem1
        '
        Me.废票查询ToolStripMenuItem1.Name = "废票查询ToolStripMenuItem1"
        Me.废票查询ToolStripMenuItem1.Size = New System.Drawing.Size(166, 22)
        Me.废票查询ToolStripMenuItem1.Text = "废票查询"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(163, 6)
        '
        '进销存一览ToolStripMenuItem
        '
        Me.进销存一览ToolStripMenuItem.Name = "进销存一览ToolStripMenuItem"
        Me.进销存一览ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.进销存一览ToolStripMenuItem.Text = "药品库存查询"
        '
        '缺货有效期ToolStripMenuItem
        '
        Me.缺货有效期ToolStripMenuItem.Name = "缺货有效期ToolStripMenuItem"
        Me.缺货有效期ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.缺货有效期ToolStripMenuItem.Text = "药品有效期查询"
        '
        '待购药品统计ToolStripMenuItem
        '
        Me.待购药品统计ToolStripMenuItem.Name = "待购药品统计ToolStripMenuItem"
        Me.待购药品统计ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.待购药品统计ToolStripMenuItem.Text = "待购药品统计"
        '
        '初始设置ToolStripMenuItem
        '
        Me.初始设置ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.病人信息ToolStripMenuItem, Me.ToolStripSeparator2, Me.医生ToolStripMenuItem, Me.科室信息ToolStripMenuItem, Me.ToolStripSeparator4, Me.供药单位设置ToolStripMenuItem, Me.单位资料ToolStripMenuItem, Me.ToolStripMenuItem5, Me.收费项目ToolStripMenuItem, Me.项目类型ToolStripMenuItem})
        Me.初始设置ToolStripMenuItem.Name = "初始设置ToolStripMenuItem"
        Me.初始设置ToolStripMenuItem.Size = New System.Drawing.Size(83, 20)
        Me.初始设置ToolStripMenuItem.Text = "基础资料(&T)"
        '
        '病人信息ToolStripMenuItem
        '
        Me.病人信息ToolStripMenuItem.Image = CType(resources.GetObject("病人信息ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.病人信息ToolStripMenuItem.Name = "病人信息ToolStripMenuItem"
        Me.病人信息ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.病人信息ToolStripMenuItem.Text = "病人信息"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(151, 6)
        '
        '医生ToolStripMenuItem
        '
        Me.医生ToolStripMenuItem.Image = CType(resources.GetObject("医生ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.医生ToolStripMenuItem.Name = "医生ToolStripMenuItem"
        Me.医生ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.医生ToolStripMenuItem.Text = "医生信息"
        '
        '科室信息ToolStripMenuItem
        '
        Me.科室信息ToolStripMenuItem.Image = CType(resources.GetObject("科室信息ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.科室信息ToolStripMenuItem.Name = "科室信息ToolStripMenuItem"
        Me.科室信息ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.科室信息ToolStripMenuItem.Text = "科室信息"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(151, 6)
        '
        '供药单位设置ToolStripMenuItem
        '
        Me.供药单位设置ToolStripMenuItem.Image = CType(resources.GetObject("供药单位设置ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.供药单位设置ToolStripMenuItem.Name = "供药单位设置ToolStripMenuItem"
        Me.供药单位设置ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.供药单位设置ToolStripMenuItem.Text = "供药单位设置"
        '
        '单位资料ToolStripMenuItem
        '
        Me.单位资料ToolStripMenuItem.Image = CType(resources.GetObject("单位资料ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.单位资料ToolStripMenuItem.Name = "单位资料ToolStripMenuItem"
        Me.单位资料ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.单位资料ToolStripMenuItem.Text = "计量单位设置"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(151, 6)
        '
        '收费项目ToolStripMenuItem
        '
        Me.收费项目ToolStripMenuItem.Image = CType(resources.GetObject("收费项目ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.收费项目ToolStripMenuItem.Name = "收费项目ToolStripMenuItem"
        Me.收费项目ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.收费项目ToolStripMenuItem.Text = "药品及收费项目"
        '
        '项目类型ToolStripMenuItem
        '
        Me.项目类型ToolStripMenuItem.Image = CType(resources.GetObject("项目类型ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.项目类型ToolStripMenuItem.Name = "项目类型ToolStripMenuItem"
        Me.项目类型ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.项目类型ToolStripMenuItem.Text = "项目类型"
        '
        '系统管理XToolStripMenuItem
        '
        Me.系统管理XToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.数据备份BToolStripMenuItem, Me.数据整理TToolStripMenuItem, Me.数据恢复ToolStripMenuItem, Me.ToolStripMenuItem3, Me.用户管理NToolStripMenuItem, Me.权限管理WToolStripMenuItem, Me.tsmChangPW, Me.ToolStripMenuItem7, Me.系统选项ToolStripMenuItem})
        Me.系统管理XToolStripMenuItem.Name = "系统管理XToolStripMenuItem"
        Me.系统管理XToolStripMenuItem.Size = New System.Drawing.Size(83, 20)
        Me.系统管理XToolStripMenuItem.Text = "系统管理(&S)"
        '
        '数据备份BToolStripMenuItem
        '
        Me.数据备份BToolStripMenuItem.Image = CType(resources.GetObject("数据备份BToolStripMenuItem.Image"), System.Drawing.Image)
        Me.数据备份BToolStripMenuItem.Name = "数据备份BToolStripMenuItem"
        Me.数据备份BToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.数据备份BToolStripMenuItem.Text = "数据备份(&B)"
        '
        '数据整理TToolStripMenuItem
        '
        Me.数据整理TToolStripMenuItem.Image = CType(resources.GetObject("数据整理TToolStripMenuItem.Image"), System.Drawing.Image)
        Me.数据整理TToolStripMenuItem.Name = "数据整理TToolStripMenuItem"
        Me.数据整理TToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.数据整理TToolStripMenuItem.Text = "系统初始化(&I)"
        '
        '数据恢复ToolStripMenuItem
        '
        Me.数据恢复ToolStripMenuItem.Name = "数据恢复ToolStripMenuItem"
        Me.数据恢复ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.数据恢复ToolStripMenuItem.Text = "数据恢复(&U)"
        Me.数据恢复ToolStripMenuItem.Visible = False
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(145, 6)
        '
        '用户管理NToolStripMenuItem
        '
        Me.用户管理NToolStripMenuItem.Image = CType(resources.GetObject("用户管理NToolStripMenuItem.Image"), System.Drawing.Image)
        Me.用户管理NToolStripMenuItem.Name = "用户管理NToolStripMenuItem"
        Me.用户管理NToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.用户管理NToolStripMenuItem.Text = "用户管理(&U)"
        '
        '权限管理WToolStripMenuItem
        '
        Me.权限管理WToolStripMenuItem.Image = CType(resources.GetObject("权限管理WToolStripMenuItem.Image"), System.Drawing.Image)
        Me.权限管理WToolStripMenuItem.Name = "权限管理WToolStripMenuItem"
        Me.权限管理WToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.权限管理WToolStripMenuItem.Text = "权限管理(&W)"
        '
        'tsmChangPW
        '
        Me.tsmChangPW.Image = CType(resources.GetObject("tsmChangPW.Image"), System.Drawing.Image)
        Me.tsmChangPW.Name = "tsmChangPW"
        Me.tsmChangPW.Size = New System.Drawing.Size(148, 22)
        Me.tsmChangPW.Text = "修改个人密码"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(145, 6)
        '
        '系统选项ToolStripMenuItem
        '
        Me.系统选项ToolStripMenuItem.Image = CType(resources.GetObject("系统选项ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.系统选项ToolStripMenuItem.Name = "系统选项ToolStripMenuItem"
        Me.系统选项ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.系统选项ToolStripMenuItem.Text = "系统选项(&O)"
        '
        '视图VToolStripMenuItem
        '
        Me.视图VToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.工具栏TToolStripMenuItem, Me.状态栏SToolStripMenuItem, Me.控制面板MToolStripMenuItem})
        Me.视图VToolStripMenuItem.Name = "视图VToolStripMenuItem"
        Me.视图VToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.视图VToolStripMenuItem.Text = "视图(&V)"
        '
        '工具栏TToolStripMenuItem
        '
        Me.工具栏TToolStripMenuItem.Image = CType(resources.GetObject("工具栏TToolStripMenuItem.Image"), System.Drawing.Image)
        Me.工具栏TToolStripMenuItem.Name = "工具栏TToolStripMenuItem"
        Me.工具栏TToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.工具栏TToolStripMenuItem.Text = "工具栏(&T)"
        '
        '状态栏SToolStripMenuItem
        '
        Me.状态栏SToolStripMenuItem.Name = "状态栏SToolStripMenuItem"
        Me.状态栏SToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.状态栏SToolStripMenuItem.Text = "状态栏(&S)"
        '
        '控制面板MToolStripMenuItem
        '
        Me.控制面板MToolStripMenuItem.Name = "控制面板MToolStripMenuItem"
        Me.控制面板MToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.控制面板MToolStripMenuItem.Text = "控制面板(&M)"
        '
        '窗口WToolStripMenuItem
        '
        Me.窗口WToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.层叠ToolStripMenuItem, Me.水平平铺ToolStripMenuItem, Me.垂直平铺ToolStripMenuItem, Me.排列图标ToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.窗口WToolStripMenuItem.Name = "窗口WToolStripMenuItem"
        Me.窗口WToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.窗口WToolStripMenuItem.Text = "窗口(&W)"
        '
        '层叠ToolStripMenuItem
        '
        Me.层叠ToolStripMenuItem.Name = "层叠ToolStripMenuItem"
        Me.层叠ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.层叠ToolStripMenuItem.Text = "层叠"
        '
        '水平平铺ToolStripMenuItem
        '
        Me.水平平铺ToolStripMenuItem.Name = "水平平铺ToolStripMenuItem"
        Me.水平平铺ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.水平平铺ToolStripMenuItem.Text = "水平平铺"
        '
        '垂直平铺ToolStripMenuItem
        '
        Me.垂直平铺ToolStripMenuItem.Name = "垂直平铺ToolStripMenuItem"
        Me.垂直平铺ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.垂直平铺ToolStripMenuItem.Text = "垂直平铺"
        '
        '排列图标ToolStripMenuItem
        '
        Me.排列图标ToolStripMenuItem.Name = "排列图标ToolStripMenuItem"
        Me.排列图标ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.排列图标ToolStripMenuItem.Text = "排列图标"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(115, 6)
        '
        '帮助YToolStripMenuItem
        '
        Me.帮助YToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.使用帮助HToolStripMenuItem, Me.系统注册RToolStripMenuItem, Me.购买协议BToolStripMenuItem, Me.ToolStripMenuItem2, Me.关于AToolStripMenuItem})
        Me.帮助YToolStripMenuItem.Name = "帮助YToolStripMenuItem"
        Me.帮助YToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.帮助YToolStripMenuItem.Text = "帮助(&H)"
        '
        '使用帮助HToolStripMenuItem
        '
        Me.使用帮助HToolStripMenuItem.Image = CType(resources.GetObject("使用帮助HToolStripMenuItem.Image"), System.Drawing.Image)
        Me.使用帮助HToolStripMenuItem.Name = "使用帮助HToolStripMenuItem"
        Me.使用帮助HToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.使用帮助HToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.使用帮助HToolStripMenuItem.Text = "使用帮助(&H)"
        '
        '系统注册RToolStripMenuItem
        '
        Me.系统注册RToolStripMenuItem.Name = "系统注册RToolStripMenuItem"
        Me.系统注册RToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.系统注册RToolStripMenuItem.Text = "系统注册(&R)"
        '
        '购买协议BToolStripMenuItem
        '
        Me.购买协议BToolStripMenuItem.Name = "购买协议BToolStripMenuItem"
        Me.购买协议BToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.购买协议BToolStripMenuItem.Text = "购买协议(&B)"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(150, 6)
        '
        '关于AToolStripMenuItem
        '
        Me.关于AToolStripMenuItem.Name = "关于AToolStripMenuItem"
        Me.关于AToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.关于AToolStripMenuItem.Text = "关于(&A)"
        '
        'Tools
        '
        Me.Tools.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbHJSF, Me.tsbYPRK, Me.ToolStripSeparator6, Me.tsbBRZL, Me.tsbSFXM, Me.ToolStripSeparator7, Me.tsbSFCX, Me.tsbRKCX, Me.ToolStripSeparator8, Me.tsbBak, Me.ToolStripSeparator10, Me.tsbHelp, Me.ToolStripSeparator9, Me.tsbExit})
        Me.Tools.Location = New System.Drawing.Point(0, 24)
        Me.Tools.Name = "Tools"
        Me.Tools.Size = New System.Drawing.Size(818, 25)
        Me.Tools.TabIndex = 1
        Me.Tools.Text = "ToolStrip1"
        '
        'tsbHJSF
        '
        Me.tsbHJSF.Image = CType(resources.GetObject("tsbHJSF.Image"), System.Drawing.Image)
        Me.tsbHJSF.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbHJSF.Name = "tsbHJSF"
        Me.tsbHJSF.Size = New System.Drawing.Size(73, 22)
        Me.tsbHJSF.Text = "划价收费"
        '
        'tsbYPRK
        '
        Me.tsbYPRK.Image = CType(resources.GetObject("tsbYPRK.Image"), System.Drawing.Image)
        Me.tsbYPRK.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbYPRK.Name = "tsbYPRK"
        Me.tsbYPRK.Size = New System.Drawing.Size(73, 22)
        Me.tsbYPRK.Text = "药品入库"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'tsbBRZL
        '
        Me.tsbBRZL.Image = CType(resources.GetObject("tsbBRZL.Image"), System.Drawing.Image)
        Me.tsbBRZL.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbBRZL.Name = "tsbBRZL"
        Me.tsbBRZL.Size = New System.Drawing.Size(73, 22)
        Me.tsbBRZL.Text = "病人信息"
        '
        'tsbSFXM
        '
        Me.tsbSFXM.Image = CType(resources.GetObject("tsbSFXM.Image"), System.Drawing.Image)
        Me.tsbSFXM.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSFXM.Name = "tsbSFXM"
        Me.tsbSFXM.Size = New System.Drawing.Size(109, 22)
        Me.tsbSFXM.Text = "药品及收费项目"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'tsbSFCX
        '
        Me.tsbSFCX.Image = CType(resources.GetObject("tsbSFCX.Image"), System.Drawing.Image)
        Me.tsbSFCX.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSFCX.Name = "tsbSFCX"
        Me.tsbSFCX.Size = New System.Drawing.Size(73, 22)
        Me.tsbSFCX.Text = "收费查询"
        '
        'tsbRKCX
        '
        Me.tsbRKCX.Image = CType(resources.GetObject("tsbRKCX.Image"), System.Drawing.Image)
        Me.tsbRKCX.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbRKCX.Name = "tsbRKCX"
        Me.tsbRKCX.Size = New System.Drawing.Size(73, 22)
        Me.tsbRKCX.Text = "入库查询"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'tsbBak
        '
        Me.tsbBak.Image = CType(resources.GetObject("tsbBak.Image"), System.Drawing.Image)
        Me.tsbBak.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbBak.Name = "tsbBak"
        Me.tsbBak.Size = New System.Drawing.Size(73, 22)
        Me.tsbBak.Text = "数据备份"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 25)
        '
        'tsbHelp
        '
        Me.tsbHelp.Image = CType(resources.GetObject("tsbHelp.Image"), System.Drawing.Image)
        Me.tsbHelp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbHelp.Name = "tsbHelp"
        Me.tsbHelp.Size = New System.Drawing.Size(73, 22)
        Me.tsbHelp.Text = "使用帮助"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 25)
        '
        'tsbExit
        '
        Me.tsbExit.Image = CType(resources.GetObject("tsbExit.Image"), System.Drawing.Image)
        Me.tsbExit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbExit.Name = "tsbExit"
        Me.tsbExit.Size = New System.Drawing.Size(73, 22)
        Me.tsbExit.Text = "退出系统"
        '
        'tpTools
        '
        Me.tpTools.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.tpTools.Controls.Add(Me.Panel2)
        Me.tpTools.Controls.Add(Me.btnOption)
        Me.tpTools.Controls.Add(Me.btnBak)
        Me.tpTools.Controls.Add(Me.btnKS)
        Me.tpTools.Controls.Add(Me.btnDoctor)
        Me.tpTools.Controls.Add(Me.btnBRZL)
        Me.tpTools.Controls.Add(Me.btnSFXM)
        Me.tpTools.Location = New System.Drawing.Point(4, 21)
        Me.tpTools.Name = "tpTools"
        Me.tpTools.Padding = New System.Windows.Forms.Padding(3)
        Me.tpTools.Size = New System.Drawing.Size(123, 448)
        Me.tpTools.TabIndex = 1
        Me.tpTools.Text = "系统工具"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.WebBrowser2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(3, 309)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(117, 136)
        Me.Panel2.TabIndex = 15
        '
        'WebBrowser2
        '
        Me.WebBrowser2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser2.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.Size = New System.Drawing.Size(117, 136)
        Me.WebBrowser2.TabIndex = 0
        Me.WebBrowser2.Url = New System.Uri("http://www.clinicsoft.example/news/mzsf.htm", System.UriKind.Absolute)
        '
        'btnOption
        '
        Me.btnOption.Image = CType(resources.GetObject("btnOption.Image"), System.Drawing.Image)
        Me.btnOption.Location = New System.Drawing.Point(1, 328)
        Me.btnOption.Name = "btnOption"
        Me.btnOption.Size = New System.Drawing.Size(122, 33)
        Me.btnOption.TabIndex = 14
        Me.btnOption.UseVisualStyleBackColor = True
        '
        'btnBak
        '
        Me.btnBak.Image = CType(resources.GetObject("btnBak.Image"), System.Drawing.Image)
        Me.btnBak.Location = New System.Drawing.Point(1, 270)
        Me.btnBak.Name = "btnBak"
        Me.btnBak.Size = New System.Drawing.Size(122, 33)
        Me.btnBak.TabIndex = 13
        Me.btnBak.UseVisualStyleBackColor = True
        '
        'btnKS
        '
        Me.btnKS.Image = CType(resources.GetObject("btnKS.Image"), System.Drawing.Image)
        Me.btnKS.Location = New System.Drawing.Point(1, 212)
        Me.btnKS.Name = "btnKS"
        Me.btnKS.Size = New System.Drawing.Size(122, 33)
        Me.btnKS.TabIndex = 12
        Me.btnKS.UseVisualStyleBackColor = True
        '
        'btnDoctor
        '
        Me.btnDoctor.Image = CType(resources.GetObject("btnDoctor.Image"), System.Drawing.Image)
        Me.btnDoctor.Location = New System.Drawing.Point(1, 154)
        Me.btnDoctor.Name = "btnDoctor"
        Me.btnDoctor.Size = New System.Drawing.Size(122, 33)
        Me.btnDoctor.TabIndex = 11
        Me.btnDoctor.UseVisualStyleBackColor = True
        '
        'btnBRZL
        '
        Me.btnBRZL.Image = CType(resources.GetObject("btnBRZL.Image"), System.Drawing.Image)
        Me.btnBRZL.Location = New System.Drawing.Point(1, 96)
        Me.btnBRZL.Name = "btnBRZL"
        Me.btnBRZL.Size = New System.Drawing.Size(122, 33)
        Me.btnBRZL.TabIndex = 10
        Me.btnBRZL.UseVisualStyleBackColor = True
        '
        'btnSFXM
        '
        Me.btnSFXM.Image = CType(resources.GetObject("btnSFXM.Image"), System.Drawing.Image)
        Me.btnSFXM.Location = New System.Drawing.Point(0, 38)
        Me.btnSFXM.Name = "btnSFXM"
        Me.btnSFXM.Size = New System.Drawing.Size(122, 33)
        Me.btnSFXM.TabIndex = 9
        Me.btnSFXM.UseVisualStyleBackColor = True
        '
        'tpSF
        '
        Me.tpSF.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.tpSF.Controls.Add(Me.Panel1)
        Me.tpSF.Controls.Add(Me.btnRKCX)
        Me.tpSF.Controls.Add(Me.btnYPRK)
        Me.tpSF.Controls.Add(Me.btnSFJB)
        Me.tpSF.Controls.Add(Me.btnJZSH)
        Me.tpSF.Controls.Add(Me.btnSFCX)
        Me.tpSF.Controls.Add(Me.btnHJ)
        Me.tpSF.Location = New System.Drawing.Point(4, 21)
        Me.tpSF.Name = "tpSF"
        Me.tpSF.Padding = New System.Windows.Forms.Padding(3)
        Me.tpSF.Size = New System.Drawing.Size(123, 448)
        Me.tpSF.TabIndex = 0
        Me.tpSF.Text = "划价收费"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.WebBrowser1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(3, 309)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(117, 136)
        Me.Panel1.TabIndex = 12
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(117, 136)
        Me.WebBrowser1.TabIndex = 0
        Me.WebBrowser1.Url = New System.Uri("http://www.clinicsoft.example/news/mzsf.htm", System.UriKind.Absolute)
        '
        'btnRKCX
        '
        Me.btnRKCX.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRKCX.Image = CType(resources.GetObject("btnRKCX.Image"), System.Drawing.Image)
        Me.btnRKCX.Location = New System.Drawing.Point(0, 328)
        Me.btnRKCX.Name = "btnRKCX"
        Me.btnRKCX.Size = New System.Drawing.Size(122, 33)
        Me.btnRKCX.TabIndex = 11
        Me.btnRKCX.UseVisualStyleBackColor = True
        '
        'btnYPRK
        '
        Me.btnYPRK.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnYPRK.Image = CType(resources.GetObject("btnYPRK.Image"), System.Drawing.Image)
        Me.btnYPRK.Location = New System.Drawing.Point(0, 212)
        Me.btnYPRK.Name = "btnYPRK"
        Me.btnYPRK.Size = New System.Drawing.Size(122, 33)
        Me.btnYPRK.TabIndex = 10
        Me.btnYPRK.UseVisualStyleBackColor = True
        '
        'btnSFJB
        '
        Me.btnSFJB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSFJB.Image = CType(resources.GetObject("btnSFJB.Image"), System.Drawing.Image)
        Me.btnSFJB.Location = New System.Drawing.Point(0, 154)
        Me.btnSFJB.Name = "btnSFJB"
        Me.btnSFJB.Size = New System.Drawing.Size(122, 33)
        Me.btnSFJB.TabIndex = 9
        Me.btnSFJB.UseVisualStyleBackColor = True
        '
        'btnJZSH
        '
        Me.btnJZSH.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnJZSH.Image = CType(resources.GetObject("btnJZSH.Image"), System.Drawing.Image)
        Me.btnJZSH.Location = New System.Drawing.Point(0, 96)
        Me.btnJZSH.Name = "btnJZSH"
        Me.btnJZSH.Size = New System.Drawing.Size(122, 33)
        Me.btnJZSH.TabIndex = 8
        Me.btnJZSH.UseVisualStyleBackColor = True
        '
        'btnSFCX
        '
        Me.btnSFCX.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSFCX.Image = CType(resources.GetObject("btnSFCX.Image"), System.Drawing.Image)
        Me.btnSFCX.Location = New System.Drawing.Point(0, 270)
        Me.btnSFCX.Name = "btnSFCX"
        Me.btnSFCX.Size = New System.Drawing.Size(122, 33)
        Me.btnSFCX.TabIndex = 7
        Me.btnSFCX.UseVisualStyleBackColor = True
        '
        'btnHJ
        '
        Me.btnHJ.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnHJ.Image = CType(resources.GetObject("btnHJ.Image"), System.Drawing.Image)
        Me.btnHJ.Location = New System.Drawing.Point(0, 38)
        Me.btnHJ.Name = "btnHJ"
        Me.btnHJ.Size = New System.Drawing.Size(122, 33)
        Me.btnHJ.TabIndex = 7
        Me.btnHJ.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tpSF)
        Me.TabControl1.Controls.Add(Me.tpTools)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.TabControl1.Location = New System.Drawing.Point(3, 49)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(131, 473)
        Me.TabControl1.TabIndex = 4
        '
        'Splitter1
        '
        Me.Splitter1.Location = New System.Drawing.Point(0, 49)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(3, 498)
        Me.Splitter1.TabIndex = 5
        Me.Splitter1.TabStop = False
        '
        'stsZT
        '
        Me.stsZT.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tslIE, Me.tslName, Me.tslReg, Me.tslZT, Me.tslUnit, Me.tslTime})
        Me.stsZT.Location = New System.Drawing.Point(3, 522)
        Me.stsZT.Name = "stsZT"
        Me.stsZT.Size = New System.Drawing.Size(815, 25)
        Me.stsZT.TabIndex = 7
        Me.stsZT.Text = "StatusStrip1"
        '
        'tslIE
        '
        Me.tslIE.Image = CType(resources.GetObject("tslIE.Image"), System.Drawing.Image)
        Me.tslIE.Name = "tslIE"
        Me.tslIE.Size = New System.Drawing.Size(117, 20)
        Me.tslIE.Text = "欢迎使用启新软件"
        '
        'tslName
        '
        Me.tslName.BorderSides = CType((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.tslName.Image = CType(resources.GetObject("tslName.Image"), System.Drawing.Image)
        Me.tslName.Name = "tslName"
        Me.tslName.Size = New System.Drawing.Size(20, 20)
        '
        'tslReg
        '
        Me.tslReg.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.tslReg.Image = CType(resources.GetObject("tslReg.Image"), System.Drawing.Image)
        Me.tslReg.Name = "tslReg"
        Me.tslReg.Size = New System.Drawing.Size(61, 20)
        Me.tslReg.Text = "未注册"
        '
        'tslZT
        '
        Me.tslZT.ForeColor = System.Drawing.Color.Navy
        Me.tslZT.Name = "tslZT"
        Me.tslZT.Size = New System.Drawing.Size(477, 20)
        Me.tslZT.Spring = True
        '
        'tslUnit
        '
        Me.tslUnit.BorderSides = CType((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.tslUnit.Image = CType(resources.GetObject("tslUnit.Image"), System.Drawing.Image)
        Me.tslUnit.Name = "tslUnit"
        Me.tslUnit.Size = New System.Drawing.Size(109, 20)
        Me.tslUnit.Text = "启新软件试用版"
        '
        'tslTime
        '
        Me.tslTime.Image = CType(resources.GetObject("tslTime.Image"), System.Drawing.Image)
        Me.tslTime.Name = "tslTime"
        Me.tslTime.Size = New System.Drawing.Size(16, 20)
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(818, 547)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.stsZT)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.Tools)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FrmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "《belnerix》门诊收费系统"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Tools.ResumeLayout(False)
        Me.Tools.PerformLayout()
        Me.tpTools.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.tpSF.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.stsZT.ResumeLayout(False)
        Me.stsZT.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 门诊收费UToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 划价收费ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 票据作废ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 欠ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 记帐查询ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 收费员交班ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 退出ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 入库管理WToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 药品入库RToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 期初库存录入ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 入库查询CToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 药品明细帐ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 按供药单位查询ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 零库存药品整理ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 统计查询VToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 日报月报ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 项目损耗ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 药品消耗ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 收费项目收款统计ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 医生工作统计ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 查询销售记录ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 废票查询ToolStripMenuItem As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 收费查询ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 废票查询ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 进销存一览ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 缺货有效期ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 待购药品统计ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 初始设置ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 病人信息ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 医生ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 科室信息ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 供药单位设置ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 单位资料ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 收费项目ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 项目类型ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 系统管理XToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 数据备份BToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 数据整理TToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 数据恢复ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 用户管理NToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 权限管理WToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmChangPW As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 系统选项ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 视图VToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 工具栏TToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 状态栏SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 控制面板MToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 窗口WToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 层叠ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 水平平铺ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 垂直平铺ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 排列图标ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 帮助YToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 使用帮助HToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 系统注册RToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 购买协议BToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 关于AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tools As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbHJSF As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbYPRK As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbBRZL As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSFXM As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbSFCX As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbRKCX As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbBak As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents tpTools As System.Windows.Forms.TabPage
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents btnOption As System.Windows.Forms.Button
    Friend WithEvents btnBak As System.Windows.Forms.Button
    Friend WithEvents btnKS As System.Windows.Forms.Button
    Friend WithEvents btnDoctor As System.Windows.Forms.Button
    Friend WithEvents btnBRZL As System.Windows.Forms.Button
    Friend WithEvents btnSFXM As System.Windows.Forms.Button
    Friend WithEvents tpSF As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents btnRKCX As System.Windows.Forms.Button
    Friend WithEvents btnYPRK As System.Windows.Forms.Button
    Friend WithEvents btnSFJB As System.Windows.Forms.Button
    Friend WithEvents btnJZSH As System.Windows.Forms.Button
    Friend WithEvents btnSFCX As System.Windows.Forms.Button
    Friend WithEvents btnHJ As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents stsZT As System.Windows.Forms.StatusStrip
    Friend WithEvents tslIE As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslName As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslReg As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslZT As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslUnit As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslTime As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
