''' <summary>
''' Checks the stock screens: stocking in, the stock-in query and drugs to buy. Report opens screen
''' T from a main-window menu item, lets the test act on it until it prints, and reads print form
''' P's report before the main window closes. Drugs gives three drugs with 库存下限 of 10, 10 and 5 that
''' the stock rows are measured against.
''' </summary>
Public Class StockTests
    Private Const Drugs As String = "insert into tb_yp(编号,项目种类,项目类型,项目名称,拼音码,规格,单位,售价,库存下限) values" _
        + "('1001',1,1,'阿莫西林','amxl','0.25g','盒',12,10),('1002',1,1,'板蓝根','blg','10g','袋',8,10),('1003',1,1,'维C','wc','0.1g','瓶',3,5)"

    ''' <summary>
    ''' Opens screen T from the main window's menu item, runs act on it (which prints), and
    ''' returns the text of the print form P's report.
    ''' </summary>
    Private Function Report(Of T As Form, P As Form)(ByVal item As Func(Of FrmMain, ToolStripItem), ByVal act As Action(Of T)) As String
        Dim text As String = Nothing
        Ui.RunMain(Sub(m)
                       item(m).PerformClick()
                       act(m.MdiChildren.OfType(Of T)().Single())
                       ' Read inside the callback because RunMain closes the main window right
                       ' after it.
                       text = Ui.Report(Of P)()
                   End Sub)
        Return text
    End Function

    <Fact>
    Public Sub TwoDrugsStockedInAddToTheSameBatchOrANewOneAreRecordedAndPrinted()
        ' Batch A1 of 1001 already holds 5 bought at 8 and sold at 12: 40 cost and 60 sale value.
        Dim file As String = Ui.NewDatabase(Drugs, "insert into tb_kc(药品编码,项目类型,药品名称,批号,进价,售价,库存数量,进价金额,售价金额) values('1001',1,'阿莫西林','A1',8,12,5,40,60)")
        DataBase.Name = "admin"
        Dim messages As List(Of String) = Ui.AnswerMessages(DialogResult.OK)
        Dim text As String = Report(Of FrmYPIn, FrmPrintYPRK)(Function(m) m.药品入库RToolStripMenuItem,
            Sub(f)
                f.tbGY.Text = "康达医药"
                ' Same batch A1, so the 10 are added to it: 15 in stock, 40 + 10 × 8 = 120 cost,
                ' 60 + 10 × 12 = 180 sale.
                f.cbbYP.SelectedValue = "1001" : f.tbPH.Text = "A1" : f.tbSL.Text = "10" : f.tbJJ.Text = "8"
                f.btnAdd.PerformClick()
                ' New batch B2 makes a new tb_kc row: 3 × 5.5 = 16.5 cost and 3 × 8 = 24 sale,
                ' with name, 助记码 and type taken from tb_yp.
                f.cbbYP.SelectedValue = "1002" : f.tbPH.Text = "B2" : f.tbCD.Text = "安徽" : f.tbSL.Text = "3" : f.tbJJ.Text = "5.5"
                f.btnAdd.PerformClick()
                f.tsbSave.PerformClick()
                f.tsbPrint.PerformClick()
            End Sub)
        Assert.Equal({"药品入库成功！"}, messages)
        Assert.Equal("1001/15.0/120.0/180.0|1002/板蓝根/blg/1/安徽/3.0/16.5/24.0", Ui.Scalar(file, "select group_concat(x,'|') from (select 药品编码||'/'||库存数量||'/'||进价金额||'/'||售价金额 as x from tb_kc where 药品编码='1001'" _
            + " union all select 药品编码||'/'||药品名称||'/'||助记码||'/'||项目类型||'/'||产地||'/'||库存数量||'/'||进价金额||'/'||售价金额 from tb_kc where 药品编码='1002')"))
        ' One tb_rk record per line added, both for today's supplier and operator.
        Assert.Equal(2L, Ui.Scalar(file, "select count(*) from tb_rk where 供药单位='康达医药' and 操作员='admin' and date(入库日期)=date('now','localtime')"))
        Assert.Contains("Title：示例诊所药品入库单", text)
        Assert.Contains("GYDW：康达医药", text)
        Assert.Contains("阿莫西林" + vbTab + "0.25g" + vbTab + "盒" + vbTab + "A1", text)
        Assert.Contains("板蓝根" + vbTab + "10g" + vbTab + "袋" + vbTab + "B2" + vbTab + "安徽", text)
    End Sub

    <Fact>
    Public Sub StockInQueryListsTodaysRecordsAndPrintsThem()
        Ui.NewDatabase("insert into tb_rk(药品编码,药品名称,入库数量,入库日期,操作员) values('1001','阿莫西林',10,datetime('now','localtime'),'admin'),('1002','板蓝根',3,'2000-01-01 08:00:00','admin')")
        Dim rows As Integer
        Dim text As String = Report(Of FrmRKCX, FrmPrint)(Function(m) m.入库查询CToolStripMenuItem,
            Sub(f)
                rows = f.dgvInfo.Rows.Count
                f.btnPrint.PerformClick()
            End Sub)
        ' Only today's record is listed; the one dated in 2000 is left out.
        Assert.Equal(1, rows)
        Assert.Contains("Title：示例诊所——药品入库统计表", text)
        Assert.Contains("1001" + vbTab + "阿莫西林", text)
        Assert.DoesNotContain("板蓝根", text)
    End Sub

    <Fact>
    Public Sub DrugsBelowTheirLimitOrWithNoStockAreToBeBought()
        ' 1001 has 2 < 10; 1002's batches of 6 each sum to 12 ≥ 10, so it is not wanted although
        ' each alone is below; 1003 has no stock row at all.
        Ui.NewDatabase(Drugs, "insert into tb_kc(药品编码,批号,库存数量) values('1001','A1',2),('1002','B1',6),('1002','B2',6)")
        Dim text As String = Report(Of FrmDGYP, FrmPrintDGYP)(Function(m) m.待购药品统计ToolStripMenuItem, Sub(f) f.tsbPrint.PerformClick())
        Assert.Contains("Title：示例诊所——待购药品统计表", text)
        ' The line carries batch A1, an empty field, stock 2 and the limit 10.
        Assert.Contains("1001" + vbTab + "阿莫西林" + vbTab + "0.25g" + vbTab + "盒" + vbTab + "A1" + vbTab + vbTab + "2" + vbTab + "10", text)
        Assert.Contains("1003" + vbTab + "维C", text)
        Assert.DoesNotContain("板蓝根", text)
    End Sub
End Class
