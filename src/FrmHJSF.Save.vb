' Records a patient's charge, reprints its receipt and reloads a returning patient's last items.
' On save, the staged rows in tb_temp are read and, inside one transaction, each becomes a tb_sf
' row; rows of kind 1 also lower the matching tb_kc stock. The form is then reset, tb_temp is
' emptied, and a receipt table grouped by 项目类型 can be built and shown. SelectView runs every
' positional-parameter lookup and joins Tran while a save is running. Double-clicking a patient
' can rebuild tb_temp from that patient's highest receipt number.
Imports System.Data.OleDb
Partial Public Class FrmHJSF
    ''' <summary>
    ''' Shared adapter: the save first uses it to read tb_temp, then reuses it to run the delete on
    ''' tb_temp.
    ''' </summary>
    Private OleAda As New OleDbDataAdapter
    ''' <summary>
    ''' Sent as 统计标致 with each inserted tb_sf row and reset to Nothing (0) right after, so only the
    ''' first row of a save carries its earlier value; later rows get "0".
    ''' </summary>
    Private TJid As Integer
    ' The save's transaction while it runs, so SelectView's lookups in the loop join it.
    Private Tran As OleDbTransaction

    Friend WithEvents tbDoctor As System.Windows.Forms.TextBox
    Friend WithEvents tbBRID As System.Windows.Forms.TextBox

#Region "保存"
    ''' <summary>
    ''' Validates the form, writes the receipt, then clears and optionally prints; any validation
    ''' failure returns before the database is touched.
    ''' </summary>
    Private Sub tbnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbnSave.Click
        Dim YesNo As Boolean = True '检查是否录入收费
        If tbBRPY.Text.Trim = String.Empty Then
            MessageBox.Show("病人信息不能为空!", "启新软件", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            YesNo = False
            tbBRPY.Focus()
            Return
        End If
        If tbDoctor.Text.Trim = String.Empty Then
            MessageBox.Show("医生信息不能为空!", "启新软件", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            YesNo = False
            tbDoctor.Focus()
            Return
        End If
        ' At least two grid rows are required before saving; with fewer, focus moves to the item
        ' entry box.
        If Me.dgvInfo.Rows.Count < 2 Then
            MessageBox.Show("请输入收费项目后再保存", "启新软件", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            YesNo = False
            tbXMPY.Focus()
            Return
        End If
        ' An empty 实收 box is reported as a missing payment method, and focus goes to the method
        ' selector rather than the amount.
        If tbSS.Text.Trim = String.Empty Then
            MessageBox.Show("请选择收费方式", "启新软件", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            YesNo = False
            tscFS.Focus()
            Return
        End If
        Dim dssf As DataSet
        '''**收费处理**'''
        If YesNo Then
            '选择中间表
            Dim sql As String = "select * from tb_temp"
            Dim cmd1 As New OleDbCommand
            Dim I As Integer
            cmd1.Connection = Me.OleCon
            cmd1.CommandText = sql
            OleAda.SelectCommand = cmd1
            dssf = New DataSet
            Try
                ' Fill opens and closes the still-closed connection itself, so tb_temp is read
                ' before the explicit Open below.
                OleAda.Fill(dssf)
                '将信息写入收费表tb_sf
                Dim cmd As New OleDbCommand
                Dim Total As Double
                Dim BRID As String
                Dim XMLX As String '项目类型
                Dim XMMC As String '项目名称
                Dim XMGG As String '项目规格
                Dim DW As String '单位
                Dim PH As String '批号
                Dim Num As String
                Dim XJ As String '销价
                Dim JJ As String '进价
                Dim Sumlj As String '单项累计
                Dim zxmlx As String '项目种类
                cmd.Connection = Me.OleCon
                ' The connection stays open for the whole loop so every INSERT, UPDATE and
                ' SelectView lookup shares it and the transaction.
                Me.OleCon.Open()
                ' The INSERTs and UPDATEs commit together: if a row fails, none of the receipt
                ' is written and the items stay staged.
                Tran = Me.OleCon.BeginTransaction()
                cmd.Transaction = Tran
                ' Rows whose 项目种类 is neither 1 nor 2 fall through both branches and produce no
                ' tb_sf row.
                For I = 0 To dssf.Tables(0).Rows.Count - 1
                    zxmlx = CType(dssf.Tables(0).Rows(I).Item("项目种类"), String)
                    ' zxmlx is a string; the comparison converts it numerically, so "1" matches
                    ' here and "2" matches the second branch.
                    If zxmlx = 1 Then
                        '判断是西药 ..........................................................................................
                        BRID = CType(dssf.Tables(0).Rows(I).Item("id"), String)
                        XMMC = CType(dssf.Tables(0).Rows(I).Item("项目名称"), String)

                        XMGG = CType(dssf.Tables(0).Rows(I).Item("规格"), String)
                        Num = CType(dssf.Tables(0).Rows(I).Item("数量"), String)
                        JJ = CType(dssf.Tables(0).Rows(I).Item("进价"), String)
                        XJ = CType(dssf.Tables(0).Rows(I).Item("销价"), String)
                        Sumlj = CType(dssf.Tables(0).Rows(I).Item("单项累计"), String)
                        PH = CType(dssf.Tables(0).Rows(I).Item("批号"), String)
                        DW = CType(dssf.Tables(0).Rows(I).Item("单位"), String)
                        XMLX = CType(dssf.Tables(0).Rows(I).Item("项目类型"), String)
                        ' Cost total is cost price times quantity, e.g. 进价 "2.5" and 数量 "4" give
                        ' 10; a non-numeric value throws and rolls the save back.
                        Total = CType(JJ.Trim, Double) * CType(Num.Trim, Double)

                        sql = "INSERT INTO tb_sf (票据号,病人id,病人姓名,医生姓名,项目种类,项目类型,项目ID,项目名称,项目规格,单位,批号,数量,进价,销价,进价金额,单项累计,总金额,实收金额,收费类型,收费日期,收费员,统计标致) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"

                        cmd.CommandText = sql
                        ' OleDb binds "?" placeholders by position, not by name, so the
                        ' AddWithValue calls must follow the column order of the INSERT.
                        cmd.Parameters.Clear()
                        cmd.Parameters.AddWithValue("@票据号", lblNo.Text.Trim)
                        cmd.Parameters.AddWithValue("@病人id", tbBRID.Text.Trim)
                        cmd.Parameters.AddWithValue("@病人姓名", tbBRPY.Text.Trim)
                        cmd.Parameters.AddWithValue("@医生姓名", tbDoctor.Text.Trim)
                        cmd.Parameters.AddWithValue("@项目种类", zxmlx.Trim)
                        cmd.Parameters.AddWithValue("@项目类型", XMLX.Trim)
                        cmd.Parameters.AddWithValue("@项目ID", BRID.Trim)
                        cmd.Parameters.AddWithValue("@项目名称", XMMC.Trim)
                        cmd.Parameters.AddWithValue("@项目规格", XMGG.Trim)
                        cmd.Parameters.AddWithValue("@单位", DW.Trim)
                        cmd.Parameters.AddWithValue("@批号", PH.Trim)
                        cmd.Parameters.AddWithValue("@数量", Num.Trim)
                        cmd.Parameters.AddWithValue("@进价", JJ.Trim)
                        cmd.Parameters.AddWithValue("@销价", XJ.Trim)
                        cmd.Parameters.AddWithValue("@进价金额", Total.ToString)
                        cmd.Parameters.AddWithValue("@单项累计", Sumlj.Trim)
                        ' 总金额 and 实收金额 come from the form totals and repeat on every row of the
                        ' receipt; they are not per-item amounts.
                        cmd.Parameters.AddWithValue("@总金额", tbHJ.Text.Trim)
                        cmd.Parameters.AddWithValue("@实收金额", tbSS.Text.Trim)
                        cmd.Parameters.AddWithValue("@收费类型", tscFS.Text.Trim)
                        ' The date is stored as text in the current culture's format.
                        cmd.Parameters.AddWithValue("@收费日期", CStr(dtPick.Value))
                        cmd.Parameters.AddWithValue("@收费员", tbName.Text.Trim)
                        cmd.Parameters.AddWithValue("@统计标致", CType(TJid, String))
                        cmd.ExecuteNonQuery()
                        TJid = Nothing

                        '保存 tb_kc
                        Dim dvKC As DataView = SelectView("select * from tb_kc where 药品编码=? and 批号=? and 进价=?", BRID, PH.Trim, CType(JJ.Trim, Double))

                        '将库存数量实时更新
                        Dim DJ, XJ1, SL, zxm As Double
                        Dim sqlkc As String, sqlkc1 As Double, sqlkc2 As Double
                        ' When no stock row matches this code, batch and cost price, the charge is
                        ' still recorded but nothing is deducted.
                        If dvKC.Table.Rows.Count > 0 Then
                            DJ = CType(dvKC(0)("进价"), Double)
                            XJ1 = CType(dvKC(0)("售价"), Double)
                            SL = CType(dvKC(0)("库存数量"), Double)
                            ' New stock is current stock minus the charged quantity, e.g. 100 - 3
                            ' = 97.
                            zxm = SL - CType(Num, Double)
                            ' Both stock values are recomputed from the new quantity and rounded
                            ' through fixed-point text: 进价 1.5 × 97 gives 145.50, 售价 2 × 97 gives
                            ' 194.00.
                            sqlkc1 = CDbl(Format$(DJ * zxm, "f"))
                            sqlkc2 = CDbl(Format$(XJ1 * zxm, "f"))
                            sqlkc = "UPDATE tb_kc SET 库存数量=?,进价金额=?,售价金额=? Where 药品编码=? and 批号=? and 进价=?"
                            cmd.CommandText = sqlkc
                            cmd.Parameters.Clear()
                            cmd.Parameters.AddWithValue("@库存数量", zxm.ToString)
                            cmd.Parameters.AddWithValue("@进价金额", sqlkc1.ToString)
                            cmd.Parameters.AddWithValue("@售价金额", sqlkc2.ToString)
                            cmd.Parameters.AddWithValue("@药品编码", BRID.Trim)
                            cmd.Parameters.AddWithValue("@批号", PH.Trim)
                            cmd.Parameters.AddWithValue("@进价", CType(JJ.Trim, Double))
                            cmd.ExecuteNonQuery()
                        End If


                    End If

                    '''**********判断是中药***********************
                    If zxmlx = 2 Then
                        BRID = CType(dssf.Tables(0).Rows(I).Item("id"), String)
                        XMMC = CType(dssf.Tables(0).Rows(I).Item("项目名称"), String)
                        XMGG = CType(dssf.Tables(0).Rows(I).Item("规格"), String)
                        Num = CType(dssf.Tables(0).Rows(I).Item("数量"), String)
                        JJ = CType(dssf.Tables(0).Rows(I).Item("进价"), String)
                        XJ = CType(dssf.Tables(0).Rows(I).Item("销价"), String)
                        Sumlj = CType(dssf.Tables(0).Rows(I).Item("单项累计"), String)
                        PH = CType(dssf.Tables(0).Rows(I).Item("批号"), String)
                        DW = CType(dssf.Tables(0).Rows(I).Item("单位"), String)
                        XMLX = CType(dssf.Tables(0).Rows(I).Item("项目类型"), String)
                        Total = CType(JJ.Trim, Double) * CType(Num.Trim, Double)

                        sql = "INSERT INTO tb_sf (票据号,病人id,病人姓名,医生姓名,项目种类,项目类型,项目ID,项目名称,项目规格,单位,批号,数量,进价,销价,进价金额,单项累计,总金额,实收金额,收费类型,收费日期,收费员,统计标致) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
                        cmd.CommandText = sql
                        cmd.Parameters.Clear()
                        cmd.Parameters.AddWithValue("@票据号", lblNo.Text.Trim)
                        cmd.Parameters.AddWithValue("@病人id", tbBRID.Text.Trim)
                        cmd.Parameters.AddWithValue("@病人姓名", tbBRPY.Text.Trim)
                        cmd.Parameters.AddWithValue("@医生姓名", tbDoctor.Text.Trim)
                        cmd.Parameters.AddWithValue("@项目种类", zxmlx.Trim)
                        cmd.Parameters.AddWithValue("@项目类型", XMLX.Trim)
                        cmd.Parameters.AddWithValue("@项目ID", BRID.Trim)
                        cmd.Parameters.AddWithValue("@项目名称", XMMC.Trim)
                        cmd.Parameters.AddWithValue("@项目规格", XMGG.Trim)
                        cmd.Parameters.AddWithValue("@单位", DW.Trim)
                        cmd.Parameters.AddWithValue("@批号", PH.Trim)
                        cmd.Parameters.AddWithValue("@数量", Num.Trim)
                        ' Because 进价 is saved as 0 here, reloading this item later copies a zero
                        ' cost price back into tb_temp.
                        cmd.Parameters.AddWithValue("@进价", "0")
                        cmd.Parameters.AddWithValue("@销价", XJ.Trim)
                        cmd.Parameters.AddWithValue("@进价金额", Total.ToString)
                        cmd.Parameters.AddWithValue("@单项累计", Sumlj.Trim)
                        cmd.Parameters.AddWithValue("@总金额", tbHJ.Text.Trim)
                        cmd.Parameters.AddWithValue("@实收金额", tbSS.Text.Trim)
                        cmd.Parameters.AddWithValue("@收费类型", tscFS.Text.Trim)
                        cmd.Parameters.AddWithValue("@收费日期", CStr(dtPick.Value))
                        cmd.Parameters.AddWithValue("@收费员", tbName.Text.Trim)
                        cmd.Parameters.AddWithValue("@统计标致", CType(TJid, String))
                        cmd.ExecuteNonQuery()
                        TJid = Nothing

                    End If

                Next
                ' Commit is reached only when every row has been inserted and every stock update
                ' has run.
                Tran.Commit()
            Catch ex As Exception
                ' After an error nothing is cleared: the form and tb_temp keep the items.
                If Tran IsNot Nothing Then Tran.Rollback()
                MessageBox.Show(ex.Message)
                Return
            Finally
                ' Finally runs even after the Return in Catch; clearing Tran makes later
                ' SelectView calls run outside any transaction, and the connection is closed for
                ' the next Fill.
                Tran = Nothing
                Me.OleCon.Close()
            End Try
        End If
        '最后一步，清空中间表.........
        '然后重新加载临时表

        If chkYY.Checked Then PlaySound(tbSS.Text)
        Clear()
        Loads()

        ' The delete is run through the adapter's Fill, which executes the statement and returns
        ' no rows; ds is cleared first so its old item rows are discarded.
        Dim sql2 As String = "delete from tb_temp"
        Dim cmd2 As New OleDbCommand
        cmd2.Connection = Me.OleCon
        cmd2.CommandText = sql2
        OleAda.SelectCommand = cmd2

        Try
            ds.Clear()
            OleAda.Fill(ds)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        ' Totals are emptied only after the staged items are deleted, leaving the form ready for
        ' the next patient.
        HY()

        tbSS.Text = ""
        tbHJ.Text = ""


        Dim dtShow As DataTable
        Dim dsShow As New DataSet
        If MessageBox.Show("收费成功，是否打印发票?", "打印", MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            ' Looks up the receipt one below the number lblNo now shows, e.g. lblNo "1005" selects
            ' 1004, so lblNo must already hold the next number. Rows are grouped by 项目类型, one per
            ' type with 单项累计 summed; the type ID is returned under the alias 项目名称.
            dsShow.Tables.Add(SelectView("select max(票据号) as 票据号,max(病人姓名) as 病人姓名,max(项目类型) as 项目名称,sum(单项累计) as 金额,max(实收金额) as 实收金额,max(收费员) as 收费员,max(收费日期) as 收费日期 from tb_sf where 票据号=?-1 group by 项目类型", lblNo.Text.Trim).Table)
            dtShow = dsShow.Tables(0)
            Try
                Dim dvxm As DataView
                Dim xmlbid As String
                Dim dtxm As New DataTable
                dtxm.Columns.Add("票据号")
                dtxm.Columns.Add("项目名称")
                dtxm.Columns.Add("病人姓名")
                ' Amounts are typed Decimal so the invoice form receives numbers rather than text.
                dtxm.Columns.Add("金额", GetType(Decimal))
                dtxm.Columns.Add("实收金额", GetType(Decimal))
                dtxm.Columns.Add("收费员")
                dtxm.Columns.Add("收费日期")
                dtxm.Columns.Add("大写")
                Dim drxm As DataRow
                Dim xm1 As String
                For i As Integer = 0 To dtShow.Rows.Count - 1
                    drxm = dtxm.NewRow
                    xmlbid = CType(dsShow.Tables(0).Rows(i).Item("项目名称"), String)
                    ' The type ID is turned into its display name from tb_yplx; if no row matches,
                    ' dvxm(0) throws and the Catch shows the message without printing.
                    dvxm = SelectView("select * from tb_yplx where ID=?", xmlbid)
                    xm1 = CType(dvxm(0)("lx"), String)
                    drxm("票据号") = dsShow.Tables(0).Rows(i).Item("票据号")
                    drxm("项目名称") = xm1
                    drxm("金额") = dsShow.Tables(0).Rows(i).Item("金额")
                    drxm("实收金额") = dsShow.Tables(0).Rows(i).Item("实收金额")
                    drxm("收费员") = dsShow.Tables(0).Rows(i).Item("收费员")
                    drxm("收费日期") = dsShow.Tables(0).Rows(i).Item("收费日期")
                    drxm("病人姓名") = dsShow.Tables(0).Rows(i).Item("病人姓名")
                    ' The 大写 column is filled from 实收金额 by ConvertToCapsString.
                    drxm("大写") = conversion.ConvertToCapsString(dsShow.Tables(0).Rows(i).Item("实收金额"))
                    dtxm.Rows.Add(drxm)
                Next
                ' The invoice form is shown non-modally, so the save handler finishes without
                ' waiting for it.
                Dim frm As New FrmBZFP(dtxm)
                frm.Show()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
#End Region
#Region "重新打印"
    ''' <summary>
    ''' Rebuilds the last receipt for printing without saving; it uses the same lblNo minus one
    ''' lookup as the save but leaves out the patient name and adds the title and footer text.
    ''' </summary>
    Private Sub tbnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbnReturn.Click
        If MessageBox.Show("是否重新打印发票?", "打印", MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            Dim dtShow As DataTable
            Dim dsShow As New DataSet
            Dim DbShows As New DataBase
            dsShow.Tables.Add(SelectView("select max(票据号) as 票据号,max(项目类型) as 项目名称,sum(单项累计) as 金额,max(实收金额) as 实收金额,max(收费员) as 收费员,max(收费日期) as 收费日期 from tb_sf where 票据号=?-1 group by 项目类型", lblNo.Text.Trim).Table)
            dtShow = dsShow.Tables(0)
            Try
                Dim dvxm As DataView
                Dim xmlbid As String
                Dim dtxm As New DataTable
                Dim dvPrinttitle As DataView
                Dim dvPrintEnd As DataView
                dtxm.Columns.Add("票据号")
                dtxm.Columns.Add("项目名称")
                dtxm.Columns.Add("金额", GetType(Decimal))
                dtxm.Columns.Add("实收金额", GetType(Decimal))
                dtxm.Columns.Add("收费员")
                dtxm.Columns.Add("收费日期")
                dtxm.Columns.Add("打印标题")
                dtxm.Columns.Add("打印结尾")
                ' Title and footer come from tb_system rows keyed by 项目; if either row is missing,
                ' the (0) index throws and nothing is printed.
                dvPrinttitle = DbShows.RunSelectOle("select * from tb_system where 项目='打印标题'")
                dvPrintEnd = DbShows.RunSelectOle("select * from tb_system where 项目='打印结尾'")
                Dim drxm As DataRow
                Dim xm1 As String
                For i As Integer = 0 To dtShow.Rows.Count - 1
                    drxm = dtxm.NewRow
                    xmlbid = CType(dsShow.Tables(0).Rows(i).Item("项目名称"), String)
                    dvxm = SelectView("select * from tb_yplx where ID=?", xmlbid)
                    xm1 = CType(dvxm(0)("lx"), String)
                    drxm("票据号") = dsShow.Tables(0).Rows(i).Item("票据号")
                    drxm("项目名称") = xm1
                    drxm("金额") = dsShow.Tables(0).Rows(i).Item("金额")
                    drxm("实收金额") = dsShow.Tables(0).Rows(i).Item("实收金额")
                    drxm("收费员") = dsShow.Tables(0).Rows(i).Item("收费员")
                    drxm("收费日期") = dsShow.Tables(0).Rows(i).Item("收费日期")
                    ' The same title and footer text is copied into every row so the invoice form
                    ' can read it from any row.
                    drxm("打印标题") = dvPrinttitle(0)("内容")
                    drxm("打印结尾") = dvPrintEnd(0)("内容")

                    dtxm.Rows.Add(drxm)
                Next
                Dim frm As New FrmFLFP(dtxm)
                frm.Show()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub
#End Region
    ''' <summary>
    ''' Runs a SELECT and returns its rows as a DataView, binding each value in order to a "?"
    ''' placeholder. Assigning Tran, which is Nothing outside a save, lets the lookup run on a
    ''' connection that has a pending transaction. Fill opens and closes the connection when it is
    ''' closed and leaves an open one open, so this works in both states.
    ''' </summary>
    Private Function SelectView(ByVal sql As String, ByVal ParamArray values() As Object) As DataView
        Using cmdSel As New OleDbCommand(sql, Me.OleCon)
            cmdSel.Transaction = Tran
            For Each v As Object In values
                ' The parameter name is ignored by OleDb; only the order of values matters.
                cmdSel.Parameters.AddWithValue("?", v)
            Next
            Dim dt As New DataTable
            Using ada As New OleDbDataAdapter(cmdSel)
                ada.Fill(dt)
            End Using
            Return dt.DefaultView
        End Using
    End Function

    Private Sub dgvInfo_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dgvInfo.RowPostPaint
        ' 1.ToString gives "1", and adding it to the Integer index converts it back to a number,
        ' so row index 4 is drawn as "5".
        Dim strRowNumber As String = (e.RowIndex + 1.ToString(System.Globalization.CultureInfo.CurrentUICulture))

        Using b As New SolidBrush(Me.dgvInfo.RowHeadersDefaultCellStyle.ForeColor)
            ' The number is drawn 15 px right and 4 px down from the row's top-left corner, in the
            ' row-header text colour.
            e.Graphics.DrawString(strRowNumber, Me.dgvInfo.DefaultCellStyle.Font, b, e.RowBounds.Location.X + 15, e.RowBounds.Location.Y + 4)
        End Using
    End Sub


    ''' <summary>
    ''' Picks a patient from the search grid; when chkCF is checked and the patient has an earlier
    ''' receipt, offers to replace tb_temp with that receipt's items.
    ''' </summary>
    Private Sub dgdgoodBR_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgdgoodBR.CellDoubleClick
        Try

            Dim j As Integer = dgdgoodBR.CurrentCell.RowIndex
            ' The grid row index is used directly as the position in dv, so both must share one
            ' order.
            If j < dgdgoodBR.Rows.Count Then
                tbBRID.Text = CType(dv(j).Item("编码"), String)
                tbBRPY.Text = CType(dv(j).Item("姓名"), String)
                dgdgoodBR.Visible = False
                tbDoctor.Focus()
                ''加载此病人最近一次的就诊信息
                If chkCF.Checked = True Then
                    '先查询就诊记录
                    Dim dvHZCF As DataView
                    ' The aggregate always returns one row; its 票据号 is DBNull when the patient ID
                    ' and name pair has no receipt.
                    dvHZCF = SelectView("select max(票据号) as 票据号 from tb_sf where 病人ID=? and 病人姓名=?", tbBRID.Text.Trim, tbBRPY.Text.Trim)

                    If dvHZCF(0).Item("票据号") IsNot DBNull.Value Then
                        If MessageBox.Show("存在此病人就诊信息，是否导入？", "病人信息", MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                            Dim sqltmp As String = "delete from tb_temp"
                            Dim cmdtmp As New OleDbCommand
                            cmdtmp.Connection = Me.OleCon
                            cmdtmp.CommandText = sqltmp
                            ' From here on each delete and insert commits on its own; an error
                            ' midway leaves tb_temp partly rebuilt and the Catch closes the
                            ' connection.
                            Me.OleCon.Open()
                            cmdtmp.ExecuteNonQuery()
                            ' Removing ds's tables drops the old items from memory before BindDg
                            ' reloads them.
                            ds.Tables.Clear()
                            '再添加
                            '1.将此病人上次就诊的收费项目插入tb_temp表
                            Dim Dv1 As DataView
                            Dim Dv2 As DataView
                            ' Only the items of the highest receipt number found above are copied.
                            Dv1 = SelectView("select * from tb_sf where 病人id=? and 病人姓名=? and 票据号=?", tbBRID.Text.Trim, tbBRPY.Text.Trim, dvHZCF(0)("票据号").ToString)
                            For I As Integer = 0 To Dv1.Count - 1
                                ' Items of kind 1 are copied only if the current stock of the same
                                ' code, batch and cost price covers the old quantity.
                                If Dv1(I).Item("项目种类") = 1 Then
                                    Dv2 = SelectView("select 库存数量 from tb_kc where 药品编码=? and 批号=? and 进价=?", Dv1(I).Item("项目id").ToString, Dv1(I).Item("批号").ToString, Dv1(I).Item("进价"))
                                    If Dv2.Count > 0 Then
                                        ' E.g. old quantity 5 against stock 3 fails this test; the
                                        ' item is skipped with a message instead of being staged.
                                        If Dv1(I).Item("数量") <= Dv2(0).Item("库存数量") Then
                                            Dim sqltmp6 As String = "INSERT INTO tb_temp([id],[项目种类],[项目类型],[项目名称],[规格],[单位],[批号],[进价],[销价],[数量],[单项累计]) VALUES(?,?,?,?,?,?,?,?,?,?,?)"
                                            cmdtmp.Connection = Me.OleCon
                                            cmdtmp.CommandText = sqltmp6
                                            cmdtmp.Parameters.Clear()
                                            cmdtmp.Parameters.AddWithValue("@id", Dv1(I).Item("项目id").ToString)
                                            cmdtmp.Parameters.AddWithValue("@项目种类", Dv1(I).Item("项目种类").ToString)
                                            cmdtmp.Parameters.AddWithValue("@项目类型", Dv1(I).Item("项目类型").ToString)
                                            cmdtmp.Parameters.AddWithValue("@项目名称", Dv1(I).Item("项目名称").ToString)
                                            cmdtmp.Parameters.AddWithValue("@规格", Dv1(I).Item("项目规格").ToString)
                                            cmdtmp.Parameters.AddWithValue("@单位", Dv1(I).Item("单位").ToString)
                                            cmdtmp.Parameters.AddWithValue("@批号", Dv1(I).Item("批号").ToString)
                                            cmdtmp.Parameters.AddWithValue("@进价", Dv1(I).Item("进价").ToString)
                                            cmdtmp.Parameters.AddWithValue("@销价", Dv1(I).Item("销价").ToString)
                                            cmdtmp.Parameters.AddWithValue("@数量", Dv1(I).Item("数量").ToString)
                                            cmdtmp.Parameters.AddWithValue("@单项累计", Dv1(I).Item("单项累计").ToString)
                                            cmdtmp.ExecuteNonQuery()
                                        Else
                                            MessageBox.Show("'" + Dv1(I).Item("项目名称").ToString + "' 库存不足，已自动删除!", "启新软件", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                                        End If
                                    Else
                                        ' No matching stock row is treated the same as too little
                                        ' stock.
                                        MessageBox.Show("'" + Dv1(I).Item("项目名称").ToString + "' 库存不足，已自动删除!", "启新软件", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                                    End If
                                End If
                                ' Items of kind 2 are copied with no stock check.
                                If Dv1(I).Item("项目种类") = 2 Then

                                    Dim sqltmp6 As String = "INSERT INTO tb_temp([id],[项目种类],[项目类型],[项目名称],[规格],[单位],[批号],[进价],[销价],[数量],[单项累计]) VALUES(?,?,?,?,?,?,?,?,?,?,?)"
                                    cmdtmp.Connection = Me.OleCon
                                    cmdtmp.CommandText = sqltmp6
                                    cmdtmp.Parameters.Clear()
                                    cmdtmp.Parameters.AddWithValue("@id", Dv1(I).Item("项目id").ToString)
                                    cmdtmp.Parameters.AddWithValue("@项目种类", Dv1(I).Item("项目种类").ToString)
                                    cmdtmp.Parameters.AddWithValue("@项目类型", Dv1(I).Item("项目类型").ToString)
                                    cmdtmp.Parameters.AddWithValue("@项目名称", Dv1(I).Item("项目名称").ToString)
                                    cmdtmp.Parameters.AddWithValue("@规格", Dv1(I).Item("项目规格").ToString)
                                    cmdtmp.Parameters.AddWithValue("@单位", Dv1(I).Item("单位").ToString)
                                    cmdtmp.Parameters.AddWithValue("@批号", Dv1(I).Item("批号").ToString)
                                    cmdtmp.Parameters.AddWithValue("@进价", Dv1(I).Item("进价").ToString)
                                    cmdtmp.Parameters.AddWithValue("@销价", Dv1(I).Item("销价").ToString)
                                    cmdtmp.Parameters.AddWithValue("@数量", Dv1(I).Item("数量").ToString)
                                    cmdtmp.Parameters.AddWithValue("@单项累计", Dv1(I).Item("单项累计").ToString)
                                    cmdtmp.ExecuteNonQuery()
                                End If
                            Next
                            BindDg()
                            If Me.dgvInfo.Rows.Count > 1 Then
                                ' Relies on BindDg having refilled ds.Tables(0); the sum of 单项累计,
                                ' e.g. 12.5 + 7.25 = 19.75, is shown as "19.75" and copied into
                                ' the total, summary and paid boxes.
                                Dim sumcf As Double = ds.Tables(0).Compute("sum(单项累计)", "")
                                tbHJ.Text = Format$(sumcf, "f")
                                lblSum.Text = tbHJ.Text
                                tbSS.Text = tbHJ.Text
                            End If
                            Me.OleCon.Close()
                            ' The doctor is taken from the first copied tb_sf row.
                            tbDoctor.Text = CType(Dv1(0).Item("医生姓名"), String)
                            tbXMPY.Focus()
                        Else
                            tbDoctor.Focus()
                        End If

                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Closing also covers failures that happen after the connection was opened for the
            ' reload.
            Me.OleCon.Close()
        End Try

    End Sub


End Class
