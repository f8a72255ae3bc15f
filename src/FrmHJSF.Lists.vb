' Runs a charging screen that builds a pending charge list in the tb_temp table, then shows it and
' keeps running totals. Patients, doctors and items are picked from pop-up grids. Each picker
' fills the shared dv field, and the grid's Enter or double-click handler reads the chosen row
' back from dv, so a picker must load dv before its handler runs. Items are added when Enter is
' pressed in tbPrice, with a stock check for items in drug mode. A saved prescription can also be
' imported into tb_temp. Every write opens the shared OleCon and closes it again. After each
' change the list is rebound and the totals are recomputed from ds.Tables(0).
Partial Public Class FrmHJSF

    ''' <summary>
    ''' Receives the department of the doctor chosen in the dgdGoodYS picker, alongside tbDoctor.
    ''' </summary>
    Friend WithEvents tbKS As System.Windows.Forms.TextBox

    Private Sub dgdgoodBR_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dgdgoodBR.KeyPress
        Try
            ' The row index comes from EnterRow and indexes dv, which tsbBR_Click filled with
            ' patients. The bounds check makes an index equal to or past the grid's row count do
            ' nothing. For example, with 5 rows an index of 5 is ignored.
            Dim i As Integer = EnterRow
            If e.KeyChar = ChrW(Keys.Enter) And (i < dgdgoodBR.Rows.Count) Then
                tbBRID.Text = dv(i)("编码")
                tbBRPY.Text = dv(i)("姓名")
                dgdgoodBR.Visible = False
                tbDoctor.Focus()
                '自动把处方导入
                If chkCF.Checked = True Then
                    Dim dv_ As DataView
                    ' max(票据号) picks the highest receipt number on record for this patient ID and
                    ' name. With no earlier records the aggregate comes back as DBNull and nothing
                    ' is imported.
                    dv_ = SelectView("select max(票据号) as 票据号 from tb_sf where 病人ID=? and 病人姓名=?", tbBRID.Text.Trim, tbBRPY.Text.Trim)
                    If dv_(0)("票据号") IsNot DBNull.Value Then
                        If MessageBox.Show("存在此病人就诊信息，是否导入？", "病人信息", MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                            ' The import replaces the current list, so tb_temp is emptied first.
                            ' The connection opened here stays open for every insert in the loop
                            ' and is closed further down or in the Catch.
                            Dim strTemp As String = "delete from tb_temp"
                            Dim CmTemp As New OleDb.OleDbCommand
                            CmTemp.Connection = OleCon
                            CmTemp.CommandText = strTemp
                            OleCon.Open()
                            CmTemp.ExecuteNonQuery()
                            ds.Tables.Clear()
                            Dim dv1 As DataView
                            ' Loads every line of that one receipt. All the inserts below use this
                            ' view.
                            dv1 = SelectView("select * from tb_sf where 病人id=? and 病人姓名=? and 票据号=?", tbBRID.Text.Trim, tbBRPY.Text.Trim, dv_(0)("票据号").ToString)
                            Dim dv2 As DataView
                            ' This loop reuses i, which held the picked row index. Once the
                            ' patient fields are filled, the index is no longer needed.
                            For i = 0 To dv1.Count - 1
                                ' Kind 1 lines are checked against tb_kc for the same code, batch
                                ' and purchase price before they are re-added. Lines of any other
                                ' kind are not checked here.
                                If dv1(i)("项目种类") = 1 Then
                                    dv2 = SelectView("select 库存数量 from tb_kc where 药品编码=? and 批号=? and 进价=?", dv1(i)("项目id").ToString, dv1(i)("批号").ToString, dv1(i)("进价"))
                                    If dv2.Count > 0 Then
                                        ' Equal quantities pass: 2 requested against 2 in stock is
                                        ' imported, while 3 against 2 shows the message and is
                                        ' left out of tb_temp.
                                        If dv1(i)("数量") <= dv2(0)("库存数量") Then
                                            Dim sqlTemp As String = "INSERT INTO tb_temp([id],[项目种类],[项目类型],[项目名称],[规格],[单位],[批号],[进价],[销价],[数量],[单项累计]) VALUES(?,?,?,?,?,?,?,?,?,?,?)"
                                            CmTemp.Connection = OleCon
                                            CmTemp.CommandText = sqlTemp
                                            CmTemp.Parameters.Clear()
                                            CmTemp.Parameters.AddWithValue("@id", dv1(i)("项目id").ToString)
                                            CmTemp.Parameters.AddWithValue("@zl", dv1(i)("项目种类").ToString)
                                            CmTemp.Parameters.AddWithValue("@lx", dv1(i)("项目类型").ToString)
                                            CmTemp.Parameters.AddWithValue("@mc", dv1(i)("项目名称").ToString)
                                            ' The receipt column 项目规格 feeds the tb_temp column 规格.
                                            ' The other fields copy across under the same names.
                                            CmTemp.Parameters.AddWithValue("@gg", dv1(i)("项目规格").ToString)
                                            CmTemp.Parameters.AddWithValue("@dw", dv1(i)("单位").ToString)
                                            CmTemp.Parameters.AddWithValue("@ph", dv1(i)("批号").ToString)
                                            CmTemp.Parameters.AddWithValue("@jj", dv1(i)("进价").ToString)
                                            CmTemp.Parameters.AddWithValue("@xj", dv1(i)("销价").ToString)
                                            CmTemp.Parameters.AddWithValue("@sl", dv1(i)("数量").ToString)
                                            CmTemp.Parameters.AddWithValue("@lj", dv1(i)("单项累计").ToString)
                                            CmTemp.ExecuteNonQuery()
                                        Else
                                            MessageBox.Show("'" & dv1(i)("项目名称").ToString & "' 库存不足，已自动删除!", "启新软件", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                                        End If
                                    Else
                                        ' When there is no stock row for the code, batch and
                                        ' price, the line is dropped with the same message as a
                                        ' shortfall.
                                        MessageBox.Show("'" & dv1(i)("项目名称").ToString & "' 库存不足，已自动删除!", "启新软件", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                                    End If
                                End If
                                ' Kind 2 lines are inserted with no stock lookup.
                                If dv1(i)("项目种类") = 2 Then
                                    Dim sqlTemp As String = "INSERT INTO tb_temp([id],[项目种类],[项目类型],[项目名称],[规格],[单位],[批号],[进价],[销价],[数量],[单项累计]) VALUES(?,?,?,?,?,?,?,?,?,?,?)"
                                    CmTemp.Connection = OleCon
                                    CmTemp.CommandText = sqlTemp
                                    CmTemp.Parameters.Clear()
                                    CmTemp.Parameters.AddWithValue("@id", dv1(i)("项目id").ToString)
                                    CmTemp.Parameters.AddWithValue("@zl", dv1(i)("项目种类").ToString)
                                    CmTemp.Parameters.AddWithValue("@lx", dv1(i)("项目类型").ToString)
                                    CmTemp.Parameters.AddWithValue("@mc", dv1(i)("项目名称").ToString)
                                    CmTemp.Parameters.AddWithValue("@gg", dv1(i)("项目规格").ToString)
                                    CmTemp.Parameters.AddWithValue("@dw", dv1(i)("单位").ToString)
                                    CmTemp.Parameters.AddWithValue("@ph", dv1(i)("批号").ToString)
                                    CmTemp.Parameters.AddWithValue("@jj", dv1(i)("进价").ToString)
                                    CmTemp.Parameters.AddWithValue("@xj", dv1(i)("销价").ToString)
                                    CmTemp.Parameters.AddWithValue("@sl", dv1(i)("数量").ToString)
                                    CmTemp.Parameters.AddWithValue("@lj", dv1(i)("单项累计").ToString)
                                    CmTemp.ExecuteNonQuery()
                                End If
                            Next
                            ' Totals are read from ds.Tables(0) after BindDg, so they reflect
                            ' whatever the rebind loaded.
                            BindDg()
                            ' The grid is treated as holding items only when it has more than one
                            ' row. This is the same test the delete handlers use.
                            If dgvInfo.Rows.Count > 1 Then
                                Dim lSum As Double
                                lSum = ds.Tables(0).Compute("sum(单项累计)", "")
                                tbHJ.Text = Format(lSum, "f")
                                lblSum.Text = tbHJ.Text
                                tbSS.Text = tbHJ.Text
                            End If
                            OleCon.Close()
                            ' The doctor is taken from the first line of the imported receipt.
                            ' Focus then moves on to item entry, skipping the doctor field.
                            tbDoctor.Text = dv1(0)("医生姓名")
                            tbXMPY.Focus()
                        Else
                            tbDoctor.Focus()
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Closes the connection that may have been left open by the import when a step throws
            ' partway.
            OleCon.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Reads dv by the grid's current row, so dv must still hold the doctor list loaded by
    ''' btnYS_Click.
    ''' </summary>
    Private Sub dgdGoodYS_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgdGoodYS.CellDoubleClick
        Try
            Dim i As Integer = dgdGoodYS.CurrentCell.RowIndex
            tbDoctor.Text = dv(i)("姓名")
            tbKS.Text = dv(i)("科室")
            dgdGoodYS.Visible = False
            tbXMPY.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Does the same as the double-click handler but is triggered by Enter, guarded by the row
    ''' count, and not wrapped in a Try.
    ''' </summary>
    Private Sub dgdGoodYS_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dgdGoodYS.KeyPress
        Dim i As Integer = EnterRow
        If e.KeyChar = ChrW(Keys.Enter) And (i < dgdGoodYS.Rows.Count) Then
            tbDoctor.Text = dv(i)("姓名")
            tbKS.Text = dv(i)("科室")
            dgdGoodYS.Visible = False
            tbXMPY.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Runs from the menu item, the toolbar button and a double-click on the list grid. The sender
    ''' and arguments are not used.
    ''' </summary>
    Private Sub tsmDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmDel.Click, tsbDel.Click, dgvInfo.CellDoubleClick
        If dgvInfo.Rows.Count > 1 Then
            Dim i As Integer = dgvInfo.CurrentCell.RowIndex
            Try
                ' Rows at or past Rows.Count - 1 are refused, so the grid's last row is never
                ' deleted. Confirmation is asked only when the index is in range.
                If i < (dgvInfo.Rows.Count - 1) And MessageBox.Show("你确认要删除此药品记录吗？", "启新软件", MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                    ' Matches on name, batch and purchase price. Every tb_temp line sharing all
                    ' three is removed together, for example two separate entries of the same
                    ' drug, batch and price.
                    Dim str As String = "delete from tb_temp where 项目名称=? and 批号=? and 进价=?"
                    Dim Cm As New OleDb.OleDbCommand
                    Cm.Connection = OleCon
                    Cm.CommandText = str
                    ' Reads the key values from ds.Tables(0) at the grid's row index, which relies
                    ' on grid row i being table row i.
                    Cm.Parameters.AddWithValue("@mc", ds.Tables(0).Rows(i)("项目名称"))
                    Cm.Parameters.AddWithValue("@ph", ds.Tables(0).Rows(i)("批号"))
                    Cm.Parameters.AddWithValue("@jj", ds.Tables(0).Rows(i)("进价"))
                    Try
                        OleCon.Open()
                        Cm.ExecuteNonQuery()
                        ' The rows are cleared first, so the rebind starts from an empty table.
                        ds.Clear()
                        BindDg()
                        If ds.Tables(0).Rows.Count > 0 Then
                            Dim dSum As Double = ds.Tables(0).Compute("sum(单项累计)", "")
                            tbHJ.Text = Format(dSum, "f")
                            lblSum.Text = tbHJ.Text
                            tbSS.Text = Format(dSum, "f")
                        Else
                            tbHJ.Text = "0.00"
                            tbSS.Text = "0.00"
                            lblSum.Text = tbHJ.Text
                        End If
                        tbXMPY.Focus()
                    Catch ex As Exception
                        MessageBox.Show(ex.Message)
                    Finally
                        OleCon.Close()
                    End Try
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Empties the whole temp list after confirmation. tsbClear and tbnClear route here, so they
    ''' share the same prompt.
    ''' </summary>
    Private Sub tsmAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmAll.Click
        ' Does nothing unless the grid holds more than one row, so an empty list gives no prompt.
        If dgvInfo.Rows.Count > 1 Then
            Try
                If MessageBox.Show("你确认要清空正在收费的所有药品记录吗？", "启新软件", MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                    ' Removes every pending line, with no filter.
                    Dim str As String = "delete from tb_temp"
                    Dim Cm As New OleDb.OleDbCommand
                    Cm.Connection = OleCon
                    Cm.CommandText = str
                    Try
                        OleCon.Open()
                        Cm.ExecuteNonQuery()
                        ds.Clear()
                        BindDg()
                        If ds.Tables(0).Rows.Count > 0 Then
                            Dim dSum As Double = ds.Tables(0).Compute("sum(单项累计)", "")
                            tbHJ.Text = dSum
                        Else
                            tbHJ.Text = "0.00"
                            tbSS.Text = "0.00"
                            lblSum.Text = tbHJ.Text
                        End If
                        tbXMPY.Focus()
                    Catch ex As Exception
                        MessageBox.Show(ex.Message)
                    Finally
                        OleCon.Close()
                    End Try
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub
    Private Sub tsmSX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmSX.Click
        BindDg()
    End Sub
    Private Sub tsbClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClear.Click
        ' Passes Nothing for both arguments, which tsmAll_Click never reads.
        tsmAll_Click(Nothing, Nothing)
    End Sub
    ''' <summary>
    ''' Stores the choice in the tb_system row 录入单价 as '1' or '0' and makes tbPrice editable only
    ''' when checked. CheckedChanged fires for any change of Checked, including one made from code,
    ''' and each change writes the row.
    ''' </summary>
    Private Sub chkJG_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkJG.CheckedChanged
        Try
            Dim strSC As String
            If chkJG.Checked = True Then
                tbPrice.ReadOnly = False
                strSC = "update tb_system set 内容='1' where 项目='录入单价'"
            Else
                tbPrice.ReadOnly = True
                strSC = "update tb_system set 内容='0' where 项目='录入单价'"
            End If
            Dim CmSC As New OleDb.OleDbCommand
            CmSC.Connection = OleCon
            CmSC.CommandText = strSC
            OleCon.Open()
            CmSC.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            OleCon.Close()
        End Try
    End Sub
    Private Sub tbPrice_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbPrice.KeyPress
        Try
            ' Lets through Backspace, Enter, '-', '.' and the digits 0 to 9. Any other key beeps
            ' twice and its character is replaced.
            If e.KeyChar <> ChrW(Keys.Back) Then
                If e.KeyChar <> ChrW(Keys.Enter) Then
                    If e.KeyChar <> "-" Then
                        If e.KeyChar <> "." Then
                            If Not (e.KeyChar >= "0" And e.KeyChar <= "9") Then
                                Beep()
                                Beep()
                                e.KeyChar = ""
                            End If
                        End If
                    End If
                End If
            End If
            ' Adding a line needs Enter and a non-empty quantity in tbNm. The branch taken depends
            ' on which mode button, tsbYP or tsbJY, is checked.
            If e.KeyChar = ChrW(Keys.Enter) And tbNm.Text.Trim <> String.Empty Then
                If tsbYP.Checked Then
                    If Double.Parse(tbPrice.Text) < Double.Parse(tbJJ.Text.Trim()) Then
                        ' The default button is No (Button2), so pressing Enter at this prompt
                        ' cancels and returns to the price field.
                        If MessageBox.Show("销售价格低于采购价，确定要销售吗?", "启新软件", MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2) <> Windows.Forms.DialogResult.Yes Then
                            tbPrice.Focus()
                            tbPrice.SelectAll()
                            Exit Sub
                        End If
                    End If
                    Dim dv_ As DataView
                    ' Stock is looked up by item type, code, batch and purchase price, the same
                    ' key the import uses.
                    dv_ = SelectView("select * from tb_kc where 项目类型=? and 药品编码=? and 批号=? and 进价=?", Convert.ToDouble(tbLX.Text.Trim), tbID.Text.Trim, tbPH.Text.Trim, Convert.ToDouble(tbJJ.Text.Trim))
                    ' Starting at -1 means an item with no stock row falls into the refusal
                    ' branch.
                    Dim l_Surplus As Double = -1
                    Dim l_Store As Double
                    Dim l_Buytot As Double
                    If dv_.Table.Rows.Count > 0 Then
                        l_Store = dv_(0)("库存数量")
                        l_Buytot = tbNm.Text
                        ' Surplus is stock minus quantity. With 10 in stock, a quantity of 10
                        ' leaves 0 and is accepted, while 11 leaves -1 and is refused, as is an
                        ' item with no stock row.
                        l_Surplus = l_Store - l_Buytot
                    End If
                    If l_Surplus >= 0 Then
                        Dim lng As Double = Convert.ToDouble(tbPrice.Text.Trim())
                        Dim lng2 As Double = Convert.ToDouble(tbNm.Text.Trim())
                        ' The line total is price times quantity. For example, 12.5 × 2 gives 25.
                        ' The result goes through tbSum and is inserted as 单项累计.
                        Dim sum As Double = lng * lng2
                        tbSum.Text = sum
                        Dim sqlTemp As String = "INSERT INTO tb_temp([id],[项目种类],[项目类型],[项目名称],[规格],[单位],[批号],[进价],[销价],[数量],[单项累计]) VALUES(?,?,?,?,?,?,?,?,?,?,?)"
                        Dim CmTemp As New OleDb.OleDbCommand
                        CmTemp.Connection = OleCon
                        CmTemp.CommandText = sqlTemp
                        ' OleDb binds the ? placeholders by position, so these AddWithValue calls
                        ' must stay in the order of the column list. The parameter names are not
                        ' used for matching.
                        CmTemp.Parameters.AddWithValue("@id", tbID.Text.Trim())
                        CmTemp.Parameters.AddWithValue("@zl", tbZL.Text.Trim())
                        CmTemp.Parameters.AddWithValue("@lx", tbLX.Text.Trim())
                        CmTemp.Parameters.AddWithValue("@mc", tbXMPY.Text.Trim())
                        CmTemp.Parameters.AddWithValue("@gg", tbGG.Text.Trim())
                        CmTemp.Parameters.AddWithValue("@dw", tbUnit.Text.Trim())
                        CmTemp.Parameters.AddWithValue("@ph", tbPH.Text.Trim())
                        CmTemp.Parameters.AddWithValue("@jj", tbJJ.Text.Trim())
                        CmTemp.Parameters.AddWithValue("@xj", tbPrice.Text.Trim())
                        CmTemp.Parameters.AddWithValue("@sl", tbNm.Text.Trim())
                        CmTemp.Parameters.AddWithValue("@lj", tbSum.Text.Trim())
                        OleCon.Open()
                        CmTemp.ExecuteNonQuery()
                        ds.Clear()
                        BindDg()
                        Dim lSum As Double
                        lSum = ds.Tables(0).Compute("sum(单项累计)", "")
                        tbHJ.Text = Format(lSum, "f")
                        lblSum.Text = tbHJ.Text
                        tbSS.Text = tbHJ.Text
                        ' Clear runs after the totals have been computed from the rebound table.
                        Clear()
                        OleCon.Close()
                    Else
                        MessageBox.Show("当前药品库存不足，不能收费!", "启新软件", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Clear()
                    End If
                End If
                ' In this mode no stock is checked. Batch and purchase price are fixed in the SQL
                ' as '无' and '0', so only nine parameters are bound, in placeholder order.
                If tsbJY.Checked Then
                    If tbPrice.Text.Trim <> String.Empty Then
                        Dim i_No As Integer
                        ' The counter in tbNo goes up by one per line added. For example, "3"
                        ' becomes 4, which is written back only after the insert succeeds.
                        i_No = tbNo.Text + 1
                        Dim lng As Double = Convert.ToDouble(tbPrice.Text.Trim())
                        Dim lng2 As Double = Convert.ToDouble(tbNm.Text.Trim())
                        Dim sum As Double = lng * lng2
                        tbSum.Text = sum
                        Dim sqlTemp As String = "INSERT INTO tb_temp([id],[项目种类],[项目类型],[项目名称],[规格],[单位],[批号],[进价],[销价],[数量],[单项累计]) VALUES(?,?,?,?,?,?,'无','0',?,?,?)"
                        Dim CmTemp As New OleDb.OleDbCommand
                        CmTemp.Connection = OleCon
                        CmTemp.CommandText = sqlTemp
                        CmTemp.Parameters.AddWithValue("@id", tbID.Text.Trim())
                        CmTemp.Parameters.AddWithValue("@zl", tbZL.Text.Trim())
                        CmTemp.Parameters.AddWithValue("@lx", tbLX.Text.Trim())
                        CmTemp.Parameters.AddWithValue("@mc", tbXMPY.Text.Trim())
                        CmTemp.Parameters.AddWithValue("@gg", tbGG.Text.Trim())
                        CmTemp.Parameters.AddWithValue("@dw", tbUnit.Text.Trim())
                        CmTemp.Parameters.AddWithValue("@xj", tbPrice.Text.Trim())
                        CmTemp.Parameters.AddWithValue("@sl", tbNm.Text.Trim())
                        CmTemp.Parameters.AddWithValue("@lj", tbSum.Text.Trim())
                        OleCon.Open()
                        CmTemp.ExecuteNonQuery()

                        tbNo.Text = i_No
                        ds.Clear()
                        BindDg()
                        Dim lSum As Double
                        lSum = ds.Tables(0).Compute("sum(单项累计)", "")
                        tbHJ.Text = Format(lSum, "f")
                        lblSum.Text = tbHJ.Text
                        tbSS.Text = tbHJ.Text

                        Clear()
                        OleCon.Close()
                    Else
                        ' In this mode an empty price is the only input refused before the insert.
                        MessageBox.Show("销售价格为空，不能收费!", "启新软件", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                        Clear()
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Closes the connection in case the failure came between Open and Close, for example
            ' when a parse or the insert throws.
            OleCon.Close()
        End Try
    End Sub
    Private Sub btnYS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYS.Click
        Try
            ' LIKE '%' matches every non-null 拼音码, so the picker lists all doctors. The grid
            ' handlers read this dv by row index.
            dv = db.RunSelectOle("select 姓名,拼音码,性别,科室 from tb_doctor where 拼音码 like '%'")
            ' With no doctors found, the grid stays hidden and nothing takes focus.
            If dv.Table.Rows.Count >= 1 Then
                dgdGoodYS.Visible = True
                dgdGoodYS.DataSource = dv
                dgdGoodYS.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Carries no Handles clause, so it runs only when called or wired up elsewhere.
    ''' </summary>
    Private Sub btnXM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If tsbYP.Checked Then
                ' dv keeps every tb_kc column for the row lookup, while dataView gives the grid a
                ' narrower display set. Both use the same filter, limited to items with stock
                ' above zero.
                dv = db.RunSelectOle("select * from tb_kc where (助记码 like '%' or 条形码 like '%') and 库存数量 > 0 ")
                Dim dataView As DataView = db.RunSelectOle("select 药品名称,规格,单位,产地,售价,库存数量 as 库存,有效期 from tb_kc where (助记码 like '%' or 条形码 like '%') and 库存数量 > 0")
                If dv.Table.Rows.Count >= 1 Then
                    dgdGoodXM.Visible = True
                    dgdGoodXM.DataSource = dataView
                    ' Column alignment and the "f" number format are applied only when the grid
                    ' has more than one row.
                    If dgdGoodXM.Rows.Count > 1 Then
                        dgdGoodXM.Columns("单位").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                        dgdGoodXM.Columns("售价").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        dgdGoodXM.Columns("库存").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        dgdGoodXM.Columns("有效期").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                        dgdGoodXM.Columns("售价").DefaultCellStyle.Format = "f"
                        dgdGoodXM.Columns("库存").DefaultCellStyle.Format = "f"
                    End If
                    dgdGoodXM.Focus()
                End If
            End If
            If tsbJY.Checked Then
                ' This mode lists only tb_yp entries of kind 2. Those are the items that
                ' tbPrice_KeyPress inserts without a stock check.
                dv = db.RunSelectOle("select * from tb_yp where 拼音码 like '%' and 项目种类=2")
                Dim dataView As DataView = db.RunSelectOle("select 编号,项目名称,规格,单位,售价 from tb_yp where 拼音码 like '%'and 项目种类=2")
                If dv.Table.Rows.Count >= 1 Then
                    dgdGoodXM.Visible = True
                    dgdGoodXM.DataSource = dataView
                    dgdGoodXM.Focus()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Stores the choice in the tb_system row 语音播报 as '1' or '0', with the same open, write and
    ''' close pattern as the other settings.
    ''' </summary>
    Private Sub chkYY_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkYY.CheckedChanged
        Try
            Dim strSC As String
            If chkYY.Checked = True Then
                strSC = "update tb_system set 内容='1' where 项目='语音播报'"
            Else
                strSC = "update tb_system set 内容='0' where 项目='语音播报'"
            End If
            Dim CmSC As New OleDb.OleDbCommand
            CmSC.Connection = OleCon
            CmSC.CommandText = strSC
            OleCon.Open()
            CmSC.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            OleCon.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Stores the choice in the tb_system row 处方导入. The same checkbox decides whether picking a
    ''' patient offers to import the last receipt.
    ''' </summary>
    Private Sub chkCF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCF.CheckedChanged
        Try
            Dim strSC As String
            If chkCF.Checked = True Then
                strSC = "update tb_system set 内容='1' where 项目='处方导入'"
            Else
                strSC = "update tb_system set 内容='0' where 项目='处方导入'"
            End If
            Dim CmSC As New OleDb.OleDbCommand
            CmSC.Connection = OleCon
            CmSC.CommandText = strSC
            OleCon.Open()
            CmSC.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            OleCon.Close()
        End Try
    End Sub
    ''' <summary>
    ''' The patient picker hides as soon as it loses focus, so a pick must be made while the grid
    ''' has focus.
    ''' </summary>
    Private Sub dgdgoodBR_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgdgoodBR.LostFocus
        Try
            dgdgoodBR.Visible = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub tsbBR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbBR.Click
        Try
            ' Loads all patients ordered by 编码 into dv. The Enter handler then reads 编码 and 姓名
            ' from the same row index.
            dv = db.RunSelectOle("select 编码,姓名,年龄,性别,电话,地址 from tb_brzl where 拼音码 like '%' order by 编码")
            If dv.Table.Rows.Count >= 1 Then
                dgdgoodBR.Visible = True
                dgdgoodBR.DataSource = dv
                dgdgoodBR.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub tsbExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbExit.Click
        Me.Close()
    End Sub
    Private Sub tbnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbnClose.Click, tsbClose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Keeps exactly one of the two mode buttons checked. The mode chooses the branch in
    ''' tbPrice_KeyPress and the list shown in btnXM_Click.
    ''' </summary>
    Private Sub tsbYP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbYP.Click
        tsbYP.Checked = True
        tsbJY.Checked = False
        tbXMPY.Focus()
    End Sub
    ''' <summary>
    ''' The counterpart of tsbYP_Click. It switches to the mode that uses tb_yp items with a fixed
    ''' batch and price.
    ''' </summary>
    Private Sub tsbJY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbJY.Click
        tsbYP.Checked = False
        tsbJY.Checked = True
        tbXMPY.Focus()
    End Sub
    Private Sub tbnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbnClear.Click
        ' Shares the clear-all confirmation and the delete with tsmAll_Click.
        tsmAll_Click(Nothing, Nothing)
    End Sub
End Class
