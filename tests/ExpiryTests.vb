''' <summary>
''' Each test seeds two stock rows of 5 units at sale price 2 (value 10), one expiring in 30 days
''' and one in 400, and opens the expiry form from the main window. On opening, only the 30-day drug
''' is listed, followed by a 金额合计 row of 10 and an empty row; no message appears and the printed
''' report carries a title with the clinic name and that drug. Moving the date to 29 days ahead and
''' searching leaves a single grid row, and print then opens no report form.
''' </summary>
Public Class ExpiryTests
    Private Shared Function StockSql(ByVal name As String, ByVal days As Integer) As String
        Return "insert into tb_kc(药品编码,药品名称,规格,产地,单位,批号,售价,库存数量,售价金额,有效期) values ('" + name + "','" + name + "','1g','本地','盒','P1',2,5,10,'" + Today.AddDays(days).ToString("yyyy-MM-dd") + "')"
    End Function

    ''' <summary>Opens 药品有效期查询 from the main window and runs act on it.</summary>
    Private Shared Sub WithExpiryForm(ByVal act As Action(Of FrmYXQ))
        Ui.NewDatabase(StockSql("近效药", 30), StockSql("远效药", 400))
        Ui.RunMain(Sub(m)
                       m.缺货有效期ToolStripMenuItem.PerformClick()
                       act(m.MdiChildren.OfType(Of FrmYXQ).Single())
                   End Sub)
    End Sub

    <Fact>
    Public Sub DrugsNearExpiryAreListedWithATotalAndPrintedUnderTheUnitsTitle()
        Dim messages As List(Of String) = Ui.AnswerMessages(DialogResult.OK)
        Dim listed As New List(Of String), report As String = Nothing
        WithExpiryForm(Sub(f)
                           For Each r As DataGridViewRow In f.dgvInfo.Rows
                               listed.Add(r.Cells("药品名称").Value & "|" & r.Cells("金额").Value)
                           Next
                           f.btnPrint.PerformClick()
                           report = Ui.Report(Of FrmPrintYXQ)()
                       End Sub)
        Assert.Empty(messages)
        Assert.Equal({"近效药|10", "金额合计：|10", "|"}, listed)
        Assert.Contains("Title：示例诊所——近效期药品库存表", report)
        Assert.Contains("近效药", report)
    End Sub

    <Fact>
    Public Sub ADayBeforeEveryExpiryListsNothingAndPrintDoesNothing()
        Dim rows As Integer, printed As Boolean
        WithExpiryForm(Sub(f)
                           f.dtpTime.Value = Today.AddDays(29)
                           f.btnFind.PerformClick()
                           rows = f.dgvInfo.Rows.Count
                           f.btnPrint.PerformClick()
                           printed = Application.OpenForms.OfType(Of FrmPrintYXQ).Any()
                       End Sub)
        Assert.Equal(1, rows)
        Assert.False(printed)
    End Sub
End Class
