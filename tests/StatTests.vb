''' <summary>
''' Checks the cash statistics screens against the two receipts in Bills. Open builds the database,
''' sets the cashier, answers messages with OK, opens one MDI screen from the main window's menu and
''' hands it to the test. Printed clicks print and reads the report from the print form, which must
''' happen while the main window is still open. Each test expects no messages, counts grid rows and
''' checks numbers worked out from Bills.
''' </summary>
Public Class StatTests
    ' Two receipts charged today by 张三, each of a drug and a service line: No. 1 of 50 paid 45
    ' (打折优惠), No. 2 of 20 charged to account (记帐收费).
    Private Const Bills As String = "INSERT INTO tb_sf (票据号,病人姓名,医生姓名,项目种类,项目ID,项目名称,项目规格,单位,数量,销价,单项累计,总金额,实收金额,收费类型,收费日期,收费员) VALUES " _
        + "(1,'李四','王医生',1,'Y01','阿莫西林','0.25g','盒',2,15,30,50,45,'打折优惠',datetime('now','localtime'),'张三')," _
        + "(1,'李四','王医生',2,'S01','注射费','次','次',1,20,20,50,45,'打折优惠',datetime('now','localtime'),'张三')," _
        + "(2,'赵五','王医生',1,'Y01','阿莫西林','0.25g','盒',1,15,15,20,20,'记帐收费',datetime('now','localtime'),'张三')," _
        + "(2,'赵五','王医生',2,'S02','挂号费','次','次',1,5,5,20,20,'记帐收费',datetime('now','localtime'),'张三')"

    ''' <summary>
    ''' With 张三 as the cashier logged in and a database of the bills (and sql), clicks the main
    ''' window's item and hands the screen it opens to act; returns the messages shown.
    ''' </summary>
    Private Shared Function Open(Of T As Form)(ByVal item As Func(Of FrmMain, ToolStripItem), ByVal act As Action(Of T), ByVal ParamArray sql() As String) As List(Of String)
        ' Bills runs after the caller's statements, so tables filled by the caller, such as tb_yp,
        ' already exist when the receipts go in.
        Ui.NewDatabase(sql.Concat({Bills}).ToArray())
        ' DataBase.Name is set directly in place of a login, as the cashier whose bills are
        ' counted.
        DataBase.Name = "张三"
        Dim messages As List(Of String) = Ui.AnswerMessages(DialogResult.OK)
        Ui.RunMain(Sub(f)
                       item(f).PerformClick()
                       ' Single fails the test unless exactly one screen of type T opened.
                       act(f.MdiChildren.OfType(Of T)().Single())
                   End Sub)
        Return messages
    End Function

    ''' <summary>Clicks print and returns the report that the print form P shows, closing it.</summary>
    Private Shared Function Printed(Of P As Form)(ByVal print As Button) As String
        print.PerformClick()
        Return Ui.Report(Of P)()
    End Function

    <Fact>
    Public Sub ShiftHandOverTakesEachBillOnceAndHandsOverAllButTheAccountBill()
        Dim rows As Integer, report As String = Nothing
        Dim messages As List(Of String) = Open(Of FrmSFJB)(Function(f) f.收费员交班ToolStripMenuItem,
                                                            Sub(s)
                                                                rows = s.dgvInfo.Rows.Count
                                                                report = Printed(Of FrmPrintSFJB)(s.btnPrint)
                                                            End Sub)
        Assert.Empty(messages)
        ' Two rows for four bill lines, one per receipt.
        Assert.Equal(2, rows)
        ' Due is 50 + 20 = 70, received 45 + 20 = 65, discount 70 − 65 = 5; handed over is 65 less
        ' the 20 charged to account, 45. These are shared fields of FrmSFJB read after the screen
        ' has closed.
        Assert.Equal({70.0, 65.0, 5.0, 45.0}, {FrmSFJB.dbYS, FrmSFJB.dbSS, FrmSFJB.dbYH, FrmSFJB.dbYJ})
        Assert.Contains("Title：示例诊所收费交班表", report)
        Assert.Contains("Name：张三", report)
        Assert.Contains("YJJE：45", report)
    End Sub

    <Fact>
    Public Sub ItemStatisticsListEveryChargedLineWithTheirTotal()
        Dim rows As Integer, total As Object = Nothing, report As String = Nothing
        Dim messages As List(Of String) = Open(Of FrmSFTJ)(Function(f) f.收费项目收款统计ToolStripMenuItem,
                                                            Sub(s)
                                                                rows = s.dgvInfo.Rows.Count
                                                                total = s.dgvInfo.Rows(rows - 1).Cells("售价金额").Value
                                                                report = Printed(Of FrmPrintSFTJ)(s.btnPrint)
                                                            End Sub)
        Assert.Empty(messages)
        ' Four charged lines plus the total row.
        Assert.Equal(5, rows)
        Assert.Equal(70D, total)
        Assert.Contains("Title：示例诊所——收费项目统计表", report)
        ' The report line for 挂号费 starts with its receipt number, 2, and ends with cashier and
        ' charge type.
        Assert.Contains(vbCrLf + "2" + vbTab + "挂号费" + vbTab + "次" + vbTab + "次" + vbTab + "1" + vbTab + "5" + vbTab + "5" + vbTab + "张三" + vbTab + "记帐收费", report)
    End Sub

    <Fact>
    Public Sub SettledStatisticsLeaveOutTheBillChargedToAccount()
        Dim rows As Integer, total As Object = Nothing, report As String = Nothing
        Dim messages As List(Of String) = Open(Of FrmYJZ)(Function(f) f.项目损耗ToolStripMenuItem,
                                                           Sub(s)
                                                               rows = s.dgvInfo.Rows.Count
                                                               total = s.dgvInfo.Rows(rows - 1).Cells("小计").Value
                                                               report = Printed(Of FrmPrintYJZ)(s.btnPrint)
                                                           End Sub)
        Assert.Empty(messages)
        ' Receipt 1's two lines plus the subtotal row; its total is 30 + 20 = 50, while receipt 2
        ' is left out.
        Assert.Equal(3, rows)
        Assert.Equal(50D, total)
        Assert.Contains("Title：示例诊所——已结帐收费明细表", report)
        Assert.Contains("1" + vbTab + "李四" + vbTab + "王医生" + vbTab + "注射费", report)
        Assert.DoesNotContain("赵五", report)
    End Sub

    <Fact>
    Public Sub SalesRecordsShowTheDrugLinesOrTheirTotalPerDrugAndPrintTheOneShown()
        Dim lines, totals As Integer, detail As String = Nothing, summed As String = Nothing
        Dim messages As List(Of String) = Open(Of FrmXSJL)(Function(f) f.查询销售记录ToolStripMenuItem,
                                                            Sub(s)
                                                                ' Only the two drug lines (项目种类 1) are listed; the
                                                                ' service lines are not.
                                                                lines = s.dgvInfo.Rows.Count
                                                                detail = Printed(Of FrmPrintXSMX)(s.btnPrint)
                                                                s.rbTJ.Checked = True
                                                                ' After switching to totals the query must be run
                                                                ' again before the grid changes, and the print then
                                                                ' uses the totals form.
                                                                s.btnFind.PerformClick()
                                                                totals = s.dgvInfo.Rows.Count
                                                                summed = Printed(Of FrmPrintXSTJ)(s.btnPrint)
                                                            End Sub)
        Assert.Empty(messages)
        Assert.Equal(2, lines)
        Assert.Contains("Title：示例诊所——药品销售记录表", detail)
        Assert.DoesNotContain("注射费", detail)
        Assert.Equal(1, totals)
        ' One row per drug, with quantity 2 + 1 = 3 from both receipts.
        Assert.Contains(vbCrLf + "Y01" + vbTab + "阿莫西林" + vbTab + "0.25g" + vbTab + "盒" + vbTab + "3", summed)
    End Sub

    <Fact>
    Public Sub ItemListShowsTheCatalog()
        Dim rows As Integer, report As String = Nothing
        Dim messages As List(Of String) = Open(Of FrmSFXM)(Function(f) f.收费项目ToolStripMenuItem,
                                                            Sub(s)
                                                                rows = s.dgvInfo.Rows.Count
                                                                report = Printed(Of FrmPrintSFXM)(s.btnPrint)
                                                            End Sub,
                                                            "INSERT INTO tb_yp (编号,项目种类,项目类型,项目名称,拼音码,规格,单位,药品产地,售价) VALUES ('Y01',1,1,'阿莫西林','AMXL','0.25g','盒','华北制药',15),('S01',2,2,'注射费','ZSF','次','次',NULL,20)")
        Assert.Empty(messages)
        Assert.Equal(2, rows)
        Assert.Contains("Title：示例诊所——药品及收费项目表", report)
        Assert.Contains(vbCrLf + "Y01" + vbTab + "1" + vbTab + "1" + vbTab + "阿莫西林" + vbTab + "AMXL" + vbTab + "0.25g" + vbTab + "盒" + vbTab + "华北制药" + vbTab + "15", report)
    End Sub
End Class
