''' <summary>
''' Main MDI window shown after login: its status strip shows the operator, unit, registration state
''' and a running clock, and the menu items, toolbar buttons and panel buttons each open a form.
''' Most of these forms open as MDI children inside this window, while the options form opens as a
''' modal dialog. On load, a tb_system row and a registry value decide whether the expiry list and
''' the list of drugs to buy open by themselves. On close, when automatic backup is on, the Access
''' database file is copied into a Backup folder beside it.
''' </summary>
Public Class FrmMain

    Private Sub FrmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' DataBase.Name was filled by the login form, so this window must be opened only after a
        ' successful login.
        tslName.Text = "操作员：" + DataBase.Name
        tslUnit.Text = DataBase.strUnit
        If DataBase.regid Then
            tslReg.Text = "已注册"
        Else
            tslReg.Text = "未注册"
        End If
        ' 系统选项 asks for the expiry list and the list of drugs to buy to open at start.
        Dim db As New DataBase
        ' PerformClick runs the same handler as the menu item, so the list opens exactly as if the
        ' user had chosen it.
        If db.RunSelectOle("select 内容 from tb_system where 项目='有效期预警'")(0)("内容") = "1" Then 缺货有效期ToolStripMenuItem.PerformClick()
        ' This switch lives under the local machine registry key rather than in tb_system; only
        ' the value "1" opens the list.
        If Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SoftWare\TelveRen\《belnerix》门诊收费系统\").GetValue("待购药品") = "1" Then 待购药品统计ToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>退出程序时自动备份数据库: copies the database to Backup\MZSF(date).mdb beside it.</summary>
    Private Sub FrmMain_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If DataBase.blnAutoBak Then
            ' Takes the text after the first single quote in the connection string as the database
            ' path; for example Data Source='D:\data\x.mdb' gives D:\data\x.mdb.
            Dim mdb As String = DataBase.oConn.Split("'"c)(1).Trim().Replace("\"c, IO.Path.DirectorySeparatorChar)
            Dim bak As String = IO.Path.Combine(IO.Path.GetDirectoryName(mdb), "Backup")
            ' CreateDirectory does nothing when the folder already exists.
            IO.Directory.CreateDirectory(bak)
            ' The name carries the date as yyyyMMdd, so there is one copy per day, and overwrite
            ' is True, so a later close on the same day replaces that day's copy.
            IO.File.Copy(mdb, IO.Path.Combine(bak, "MZSF" + Now.ToString("yyyyMMdd") + ".mdb"), True)
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Refreshed on each tick of Timer1, so the clock is only as fine as its interval.
        tslTime.Text = Now.ToString
    End Sub

    ''' <summary>
    ''' One handler serves the menu item, toolbar button and panel button; each click makes a new
    ''' instance, so several copies can be open at once.
    ''' </summary>
    Private Sub 划价收费ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 划价收费ToolStripMenuItem.Click, tsbHJSF.Click, btnHJ.Click
        Dim frm As New FrmHJSF
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub 退出ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 退出ToolStripMenuItem.Click, tsbExit.Click
        Me.Close()
    End Sub

    Private Sub 层叠ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 层叠ToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.Cascade)
    End Sub

    Private Sub 水平平铺ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 水平平铺ToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub 垂直平铺ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 垂直平铺ToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub 排列图标ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 排列图标ToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub

    Private Sub 缺货有效期ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 缺货有效期ToolStripMenuItem.Click
        Dim frm As New FrmYXQ
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub 药品入库RToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 药品入库RToolStripMenuItem.Click, tsbYPRK.Click, btnYPRK.Click
        Dim frm As New FrmYPIn
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub 入库查询CToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 入库查询CToolStripMenuItem.Click, tsbRKCX.Click, btnRKCX.Click
        Dim frm As New FrmRKCX
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub 待购药品统计ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 待购药品统计ToolStripMenuItem.Click
        Dim frm As New FrmDGYP
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub 工具栏TToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 工具栏TToolStripMenuItem.Click
        Tools.Visible = Not Tools.Visible
    End Sub

    Private Sub 状态栏SToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 状态栏SToolStripMenuItem.Click
        stsZT.Visible = Not stsZT.Visible
    End Sub

    Private Sub 控制面板MToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 控制面板MToolStripMenuItem.Click
        TabControl1.Visible = Not TabControl1.Visible
        ' The splitter is shown only together with the panel it resizes.
        Splitter1.Visible = TabControl1.Visible
    End Sub

    Private Sub 医生工作统计ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 医生工作统计ToolStripMenuItem.Click
        Dim frm As New FrmYSTJ
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub 系统选项ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 系统选项ToolStripMenuItem.Click, btnOption.Click
        Dim frm As New FrmOption
        ' ShowDialog blocks the main window until the options form closes, unlike the MDI
        ' children.
        frm.ShowDialog()
    End Sub

    Private Sub 收费员交班ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 收费员交班ToolStripMenuItem.Click, btnSFJB.Click
        Dim frm As New FrmSFJB
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub 收费项目收款统计ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 收费项目收款统计ToolStripMenuItem.Click
        Dim frm As New FrmSFTJ
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub 项目损耗ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 项目损耗ToolStripMenuItem.Click
        Dim frm As New FrmYJZ
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub 查询销售记录ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 查询销售记录ToolStripMenuItem.Click
        Dim frm As New FrmXSJL
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub 收费项目ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 收费项目ToolStripMenuItem.Click, tsbSFXM.Click, btnSFXM.Click
        Dim frm As New FrmSFXM
        frm.MdiParent = Me
        frm.Show()
    End Sub
End Class
