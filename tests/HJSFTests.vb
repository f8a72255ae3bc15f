Imports System.Reflection
Imports System.Runtime.ExceptionServices

' 划价收费 (FrmHJSF): a patient, a doctor, two drugs in stock and a service item.
Public Class HJSFTests
    ''' <summary>
    ''' Y001 sells at 12.5 with 100 in stock, Y002 at 5 with 10, and J001 is a service at 20; in the
    ''' drug list row 0 is Y001 and row 1 is Y002, as the stock checks after each sale show.
    ''' </summary>
    Private Shared ReadOnly Seed() As String = {
        "INSERT INTO tb_xmzl (zl) VALUES ('药品'),('检查项目')",
        "INSERT INTO tb_yplx (lx) VALUES ('西药费'),('检查费')",
        "INSERT INTO tb_brzl VALUES ('B001','张三','zs','35','男','','')",
        "INSERT INTO tb_doctor ([姓名],[拼音码],[性别],[科室]) VALUES ('李医生','lys','男','内科')",
        "INSERT INTO tb_kc ([药品编码],[项目种类],[项目类型],[药品名称],[助记码],[批号],[进价],[售价],[库存数量]) VALUES ('Y001',1,1,'阿莫西林胶囊','amxl','P1',8,12.5,100),('Y002',1,1,'布洛芬片','blf','P2',3,5,10)",
        "INSERT INTO tb_yp ([编号],[项目种类],[项目类型],[项目名称],[拼音码],[售价]) VALUES ('J001',2,2,'血常规','xcg',20)"}

    ' Raises a control's event as the user's key or double-click does.
    Private Shared Sub Raise(ByVal c As Control, ByVal name As String, ByVal e As EventArgs)
        ' Calls the control's protected On-event method by reflection, so the form's handlers run
        ' as they would for real input.
        c.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
    End Sub

    Private Shared Sub Enter(ByVal c As Control)
        ' Chr(13) is the character the Enter key delivers to KeyPress.
        Raise(c, "OnKeyPress", New KeyPressEventArgs(Chr(13)))
    End Sub

    Private Shared Sub Pick(ByVal grid As DataGridView, ByVal row As Integer)
        ' The current cell moves first, as a real click would, so a handler reading the current
        ' row sees the picked one.
        grid.CurrentCell = grid.Rows(row).Cells(0)
        Raise(grid, "OnCellDoubleClick", New DataGridViewCellEventArgs(0, row))
    End Sub

    ' Enter in the item box lists the items; a pick and a quantity with Enter stage the line.
    Private Shared Sub Stage(ByVal f As FrmHJSF, ByVal row As Integer, ByVal quantity As String)
        Enter(f.tbXMPY)
        Pick(f.dgdGoodXM, row)
        f.tbNm.Text = quantity
        Enter(f.tbNm)
    End Sub

    ' Runs act on FrmHJSF opened on its own, as the main window opens it; an exception that a
    ' handler lets out is thrown again here.
    Private Shared Sub OnForm(ByVal act As Action(Of FrmHJSF))
        Dim failure As Exception = Nothing
        ' act runs once the form is up; the Finally closes it whatever happens, which ends
        ' Application.Run below so the test cannot hang.
        Ui.WhenShown(Of FrmHJSF)(Sub(f)
                                     Try
                                         act(f)
                                     Catch ex As Exception
                                         failure = ex
                                     Finally
                                         f.Close()
                                     End Try
                                 End Sub)
        Application.Run(New FrmHJSF)
        ' Rethrowing through ExceptionDispatchInfo keeps the original stack trace, so a failed
        ' Assert inside act fails the test where it happened.
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ' Picks the patient and the doctor with Enter and a double-click.
    Private Shared Sub PatientAndDoctor(ByVal f As FrmHJSF)
        ' Enter in each search box lists its matches, and the double-click on row 0 picks the
        ' seeded patient and the only doctor.
        Enter(f.tbBRPY)
        Pick(f.dgdgoodBR, 0)
        Enter(f.tbDoctor)
        Pick(f.dgdGoodYS, 0)
    End Sub

    <Fact>
    Public Sub ABillOfTwoDrugsAndAServiceIsSavedAsOneReceiptTakenOffStockAndPrintedInCapitals()
        Dim file As String = Ui.NewDatabase(Seed)
        ' Every message box shown is answered Yes, so printing is accepted, and its text is kept
        ' for the check at the end.
        Dim messages As List(Of String) = Ui.AnswerMessages(DialogResult.Yes)
        Dim invoice As String = Nothing, nextNo As String = Nothing, reprint As String = Nothing
        DataBase.Name = "admin"
        ' Opened from the main menu, the form has an MdiParent; closing that at the end stops
        ' Application.Run below.
        Ui.WhenShown(Of FrmMain)(Sub(m) m.划价收费ToolStripMenuItem.PerformClick())
        Ui.WhenShown(Of FrmHJSF)(Sub(f)
                                     Enter(f.tbBRPY)
                                     Pick(f.dgdgoodBR, 0)
                                     Enter(f.tbDoctor)
                                     Pick(f.dgdGoodYS, 0)
                                     Stage(f, 0, "2")
                                     Stage(f, 1, "3")
                                     ' After tsbJY, row 0 is an item at 20, as the 60.00 total and
                                     ' the reprint's 检查费 line show: 2 × 12.5 + 3 × 5 + 20 = 60.
                                     f.tsbJY.PerformClick()
                                     Stage(f, 0, "1")
                                     Assert.Equal("60.00", f.tbHJ.Text)
                                     ' Saving asks whether to print; the Yes brings up FrmBZFP,
                                     ' whose viewer text holds the invoice.
                                     f.tbnSave.PerformClick()
                                     nextNo = f.lblNo.Text
                                     Dim fp As FrmBZFP = Application.OpenForms.OfType(Of FrmBZFP).Single()
                                     invoice = fp.ReportViewer1.Controls(0).Text
                                     fp.Close()
                                     ' tbnReturn asks to reprint, and the Yes opens FrmFLFP with
                                     ' the bill split by item type.
                                     f.tbnReturn.PerformClick()
                                     Dim fl As FrmFLFP = Application.OpenForms.OfType(Of FrmFLFP).Single()
                                     reprint = fl.ReportViewer1.Controls(0).Text
                                     fl.Close()
                                     f.MdiParent.Close()
                                 End Sub)
        Application.Run(New FrmMain)
        Assert.Equal({"收费成功，是否打印发票?", "是否重新打印发票?"}, messages)
        ' Each of the three lines of receipt 1 carries the patient, the doctor and the bill's
        ' whole 60 paid.
        Assert.Equal(3L, Ui.Scalar(file, "SELECT count(*) FROM tb_sf WHERE 票据号=1 AND 病人姓名='张三' AND 医生姓名='李医生' AND 实收金额=60"))
        ' Stock falls by what was sold: 100 − 2 = 98 and 10 − 3 = 7, while the staging table
        ' tb_temp is emptied.
        Assert.Equal(98.0, Ui.Scalar(file, "SELECT 库存数量 FROM tb_kc WHERE 药品编码='Y001'"))
        Assert.Equal(7.0, Ui.Scalar(file, "SELECT 库存数量 FROM tb_kc WHERE 药品编码='Y002'"))
        Assert.Equal(0L, Ui.Scalar(file, "SELECT count(*) FROM tb_temp"))
        Assert.Equal("2", nextNo)
        Assert.Contains("陆拾元整", invoice)
        Assert.Contains("门诊收费分类发票", reprint)
        Assert.Contains("1" + vbTab + "检查费" + vbTab + "20", reprint)
    End Sub

    <Fact>
    Public Sub WithTheVoiceTickedABillIsSavedAndItsLinesCleared()
        Dim file As String = Ui.NewDatabase(Seed)
        Dim messages As List(Of String) = Ui.AnswerMessages(DialogResult.No)
        OnForm(Sub(f)
                   ' With the voice box ticked the save still completes; the paid box already
                   ' holds 5 × 12.5 = 62.50 before saving.
                   f.chkYY.Checked = True
                   PatientAndDoctor(f)
                   Stage(f, 0, "5")
                   Assert.Equal("62.50", f.tbSS.Text)
                   f.tbnSave.PerformClick()
               End Sub)
        Assert.Equal({"收费成功，是否打印发票?"}, messages)
        Assert.Equal(0L, Ui.Scalar(file, "SELECT count(*) FROM tb_temp"))
        Assert.Equal(1L, Ui.Scalar(file, "SELECT count(DISTINCT 票据号) FROM tb_sf"))
    End Sub

    <Fact>
    Public Sub AQuantityAboveTheStockIsRefusedAndTheWholeStockIsNot()
        Dim file As String = Ui.NewDatabase(Seed)
        Dim messages As List(Of String) = Ui.AnswerMessages(DialogResult.OK)
        OnForm(Sub(f)
                   ' 11 exceeds Y002's stock of 10 and is refused with a message; exactly 10 is
                   ' accepted and staged.
                   Stage(f, 1, "11")
                   Stage(f, 1, "10")
               End Sub)
        Assert.Equal({"当前药品库存不足，不能收费!"}, messages)
        Assert.Equal(10.0, Ui.Scalar(file, "SELECT sum(数量) FROM tb_temp"))
    End Sub

    <Fact>
    Public Sub ASaleTakesStockOffTheRowOfItsBatchAndCostPriceOnly()
        ' A second Y001 stock row of the same batch at cost 9 with 50 units appears as row 2 of
        ' the list.
        Dim file As String = Ui.NewDatabase(Seed.Concat({
            "INSERT INTO tb_kc ([药品编码],[项目种类],[项目类型],[药品名称],[助记码],[批号],[进价],[售价],[库存数量]) VALUES ('Y001',1,1,'阿莫西林胶囊','amxl','P1',9,12.5,50)"}).ToArray())
        Ui.AnswerMessages(DialogResult.No)
        OnForm(Sub(f)
                   PatientAndDoctor(f)
                   Stage(f, 2, "5")
                   f.tbnSave.PerformClick()
               End Sub)
        ' Rows ordered by cost: the cost-8 row keeps 100 and the cost-9 row drops to 50 − 5 = 45.
        Assert.Equal("100.0,45.0", Ui.Scalar(file, "SELECT group_concat(库存数量) FROM (SELECT 库存数量 FROM tb_kc WHERE 药品编码='Y001' ORDER BY 进价)"))
    End Sub

    <Fact>
    Public Sub ADrugWhoseStockRowIsGoneIsRefusedWithTheQuantityOrWithATypedPrice()
        Dim file As String = Ui.NewDatabase(Seed)
        Dim messages As List(Of String) = Ui.AnswerMessages(DialogResult.OK)
        OnForm(Sub(f)
                   ' Each pass picks row 0, deletes the stock of the picked item behind the form's
                   ' back, then enters 1; with a typed price the line is entered by Enter in
                   ' tbPrice.
                   For Each typedPrice As Boolean In {False, True}
                       f.chkJG.Checked = typedPrice
                       Enter(f.tbXMPY)
                       Pick(f.dgdGoodXM, 0)
                       Ui.Scalar(file, "DELETE FROM tb_kc WHERE 药品编码='" + f.tbID.Text + "'")
                       f.tbNm.Text = "1"
                       Enter(f.tbNm)
                       If typedPrice Then Enter(f.tbPrice)
                   Next
               End Sub)
        Assert.Equal({"当前药品库存不足，不能收费!", "当前药品库存不足，不能收费!"}, messages)
        Assert.Equal(0L, Ui.Scalar(file, "SELECT count(*) FROM tb_temp"))
    End Sub

    <Fact>
    Public Sub ASaveThatFailsPartWayWritesNoneOfTheReceiptAndKeepsTheLines()
        ' The trigger makes the stock update for Y002 fail, so the save breaks part way.
        Dim file As String = Ui.NewDatabase(Seed.Concat({
            "CREATE TRIGGER locked BEFORE UPDATE ON tb_kc WHEN NEW.药品编码='Y002' BEGIN SELECT RAISE(ABORT,'tb_kc locked'); END"}).ToArray())
        Dim messages As List(Of String) = Ui.AnswerMessages(DialogResult.Yes)
        Dim number As String = Nothing
        OnForm(Sub(f)
                   PatientAndDoctor(f)
                   Stage(f, 0, "2")
                   Stage(f, 1, "3")
                   f.tbnSave.PerformClick()
                   number = f.lblNo.Text
               End Sub)
        Assert.Single(messages)
        ' The message carries the trigger's text; nothing of the receipt stays written, and the
        ' lines and number are kept for another try.
        Assert.Contains("tb_kc locked", messages(0))
        Assert.Equal(0L, Ui.Scalar(file, "SELECT count(*) FROM tb_sf"))
        Assert.Equal(100.0, Ui.Scalar(file, "SELECT 库存数量 FROM tb_kc WHERE 药品编码='Y001'"))
        Assert.Equal(2L, Ui.Scalar(file, "SELECT count(*) FROM tb_temp"))
        Assert.Equal("1", number)
    End Sub

    <Fact>
    Public Sub AfterALineFailsToBeWrittenTheNextLineIsWrittenOnEveryPath()
        ' Prescription import is on, 张三 has an old bill with a Y001 line, and the trigger makes
        ' every staging insert of Y001 fail.
        Dim file As String = Ui.NewDatabase(Seed.Concat({
            "UPDATE tb_system SET 内容='1' WHERE 项目='处方导入'",
            "INSERT INTO tb_sf (票据号,病人id,病人姓名,医生姓名,项目种类,项目类型,项目ID,项目名称,批号,数量,进价,销价,单项累计) VALUES (1,'B001','张三','李医生',1,1,'Y001','阿莫西林胶囊','P1',2,8,12.5,25)",
            "CREATE TRIGGER locked BEFORE INSERT ON tb_temp WHEN NEW.id='Y001' BEGIN SELECT RAISE(ABORT,'tb_temp locked'); END"}).ToArray())
        Dim messages As List(Of String) = Ui.AnswerMessages(DialogResult.Yes)
        OnForm(Sub(f)
                   ' The last visit's lines, by double-click and by Enter on the patient.
                   Enter(f.tbBRPY)
                   Pick(f.dgdgoodBR, 0)
                   Stage(f, 1, "1")
                   Enter(f.tbBRPY)
                   ' A real Enter on the patient grid brings KeyDown and then KeyPress, so both
                   ' are raised.
                   Raise(f.dgdgoodBR, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                   Enter(f.dgdgoodBR)
                   Stage(f, 1, "1")
                   ' A line by the quantity's Enter, then by the typed price's Enter.
                   Stage(f, 0, "1")
                   Stage(f, 1, "1")
                   ' From here a line waits for a price; Enter in tbPrice stages it.
                   f.chkJG.Checked = True
                   Stage(f, 0, "1")
                   Enter(f.tbPrice)
                   Stage(f, 1, "1")
                   Enter(f.tbPrice)
               End Sub)
        ' Four failures are expected: the two imports of the old Y001 line and the two Y001 lines
        ' staged by quantity and by price.
        Assert.Equal(4, messages.Where(Function(m) m.Contains("tb_temp locked")).Count())
        Assert.Equal({"存在此病人就诊信息，是否导入？", "存在此病人就诊信息，是否导入？"}, messages.Where(Function(m) Not m.Contains("tb_temp locked")))
        Assert.Equal(3L, Ui.Scalar(file, "SELECT count(*) FROM tb_temp WHERE id='Y002'"))
    End Sub

    <Fact>
    Public Sub WithNoTotalOrACancelledDiscountThePaymentTypeLeavesThePaidAmount()
        Ui.NewDatabase(Seed)
        Ui.AnswerMessages(DialogResult.No)
        ' While a modal 优惠打折 dialog is open act cannot go on, so this timer, ticking every 100 ms,
        ' cancels any visible one by setting its DialogResult.
        Dim prompt As New Timer With {.Interval = 100}
        AddHandler prompt.Tick, Sub()
                                    For Each p As Form In Application.OpenForms
                                        If p.Text = "优惠打折" AndAlso p.Visible Then
                                            p.DialogResult = DialogResult.Cancel
                                            Exit For
                                        End If
                                    Next
                                End Sub
        prompt.Start()
        Dim paid As New List(Of String)
        OnForm(Sub(f)
                   PatientAndDoctor(f)
                   Stage(f, 0, "2")
                   ' After the save, which answers No to printing, no total is left; Enter on the
                   ' payment type, choosing index 2 and Enter again must each leave the paid box
                   ' empty.
                   f.tbnSave.PerformClick()
                   Enter(f.tscFS.ComboBox)
                   paid.Add(f.tbSS.Text)
                   f.tscFS.SelectedIndex = 2
                   paid.Add(f.tbSS.Text)
                   Enter(f.tscFS.ComboBox)
                   paid.Add(f.tbSS.Text)
               End Sub)
        ' Stopped so the timer does not act on forms of later tests.
        prompt.Stop()
        Assert.Equal({"", "", ""}, paid)
    End Sub

    <Fact>
    Public Sub DoubleClickingALineDeletesThatLineOnlyAndTheTotalFollows()
        Dim file As String = Ui.NewDatabase(Seed)
        Ui.AnswerMessages(DialogResult.Yes)
        Dim total As String = Nothing
        OnForm(Sub(f)
                   Stage(f, 0, "2")
                   Stage(f, 1, "3")
                   Pick(f.dgvInfo, 0)
                   total = f.tbHJ.Text
               End Sub)
        Assert.Equal("Y002", Ui.Scalar(file, "SELECT group_concat(id) FROM tb_temp"))
        Assert.Equal("15.00", total)
    End Sub

    <Fact>
    Public Sub SavingWithEveryLineDeletedIsRefusedAndWritesNothing()
        Dim file As String = Ui.NewDatabase(Seed)
        Dim messages As List(Of String) = Ui.AnswerMessages(DialogResult.Yes)
        OnForm(Sub(f)
                   PatientAndDoctor(f)
                   Stage(f, 0, "2")
                   Pick(f.dgvInfo, 0)
                   f.tbnSave.PerformClick()
               End Sub)
        Assert.Equal({"你确认要删除此药品记录吗？", "请输入收费项目后再保存"}, messages)
        Assert.Equal(0L, Ui.Scalar(file, "SELECT count(*) FROM tb_sf"))
    End Sub

    <Fact>
    Public Sub PickingAPatientWithABillOffersItsLinesWhenPrescriptionImportIsOn()
        ' The old bill asks for 11 of Y002 against a stock of 10, so the import drops that line
        ' with a message; Y001's 25 and the service's 20 give the 45.00 total, and the doctor
        ' comes from the bill.
        Dim file As String = Ui.NewDatabase(Seed.Concat({
            "UPDATE tb_system SET 内容='1' WHERE 项目='处方导入'",
            "INSERT INTO tb_sf (票据号,病人id,病人姓名,医生姓名,项目种类,项目类型,项目ID,项目名称,批号,数量,进价,销价,单项累计) VALUES " +
            "(1,'B001','张三','李医生',1,1,'Y001','阿莫西林胶囊','P1',2,8,12.5,25),(1,'B001','张三','李医生',1,1,'Y002','布洛芬片','P2',11,3,5,55),(1,'B001','张三','李医生',2,2,'J001','血常规','无',1,0,20,20)"}).ToArray())
        Dim messages As List(Of String) = Ui.AnswerMessages(DialogResult.Yes)
        Dim doctor As String = Nothing, total As String = Nothing
        OnForm(Sub(f)
                   Enter(f.tbBRPY)
                   Pick(f.dgdgoodBR, 0)
                   doctor = f.tbDoctor.Text
                   total = f.tbHJ.Text
               End Sub)
        Assert.Equal({"存在此病人就诊信息，是否导入？", "'布洛芬片' 库存不足，已自动删除!"}, messages)
        Assert.Equal("Y001,J001", Ui.Scalar(file, "SELECT group_concat(id) FROM tb_temp"))
        Assert.Equal("李医生", doctor)
        Assert.Equal("45.00", total)
    End Sub

    <Fact>
    Public Sub AmountsAreWrittenInCapitalsWithTheFinancialZeroRules()
        ' Zero rules: a zero 角 between yuan and 分 gives 零 (1005.05), a zero run after 万 gives one
        ' 零 (100500), an all-zero 万 section is left out (100000001), and 0 is 零元整.
        Assert.Equal("壹佰贰拾叁元肆角伍分", conversion.ConvertToCapsString(123.45D))
        Assert.Equal("壹佰元整", conversion.ConvertToCapsString(100D))
        Assert.Equal("伍角", conversion.ConvertToCapsString(0.5D))
        Assert.Equal("伍分", conversion.ConvertToCapsString(0.05D))
        Assert.Equal("壹仟零伍元零伍分", conversion.ConvertToCapsString(1005.05D))
        Assert.Equal("壹拾万零伍佰元整", conversion.ConvertToCapsString(100500D))
        Assert.Equal("贰拾万叁仟元整", conversion.ConvertToCapsString(203000D))
        Assert.Equal("壹亿零壹元整", conversion.ConvertToCapsString(100000001D))
        Assert.Equal("零元整", conversion.ConvertToCapsString(0D))
    End Sub
End Class
