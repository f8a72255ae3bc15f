' Handles the entry of charge lines on the fee form: pressing Enter in the quantity box checks the
' tb_sf row count, then adds a line to tb_temp, recomputes the total and copies it into tbHJ,
' lblSum and tbSS. Items under tsbYP must first match a tb_kc stock row with enough quantity;
' items under tsbJY need only a price. Both paths share the OleCon connection, opening it just for
' the insert and closing it on success or in the handler's Catch. The payment-mode box tscFS then
' sets the paid amount from the total or from a typed discounted amount, and a reprint handler
' rebuilds per-type bill lines for FrmBZFP.
Imports System.Data.OleDb
Imports _启新_门诊收费系统.DataBase

Partial Public Class FrmHJSF

    ''' <summary>
    ''' Shared by the stock query and both inserts; the adapter at 61 opens and closes it by itself,
    ''' while the insert paths open it explicitly.
    ''' </summary>
    Dim OleCon As New OleDb.OleDbConnection(DataBase.oConn)

    Friend WithEvents tbXMPY As System.Windows.Forms.TextBox
    Friend WithEvents lblNo As System.Windows.Forms.Label
    Friend WithEvents tbGG As System.Windows.Forms.TextBox
    Friend WithEvents tbPrice As System.Windows.Forms.TextBox
    Friend WithEvents dgdGoodXM As System.Windows.Forms.DataGridView
    Friend WithEvents tbSum As System.Windows.Forms.TextBox
    Friend WithEvents tbJJ As System.Windows.Forms.TextBox
    Friend WithEvents tbID As System.Windows.Forms.TextBox
    Friend WithEvents tbLX As System.Windows.Forms.TextBox
    Friend WithEvents tbZL As System.Windows.Forms.TextBox
    Friend WithEvents tbUnit As System.Windows.Forms.TextBox
    Friend WithEvents tbNm As System.Windows.Forms.MaskedTextBox
    Friend WithEvents tbPH As System.Windows.Forms.TextBox
    Friend WithEvents dgdGoodYS As System.Windows.Forms.DataGridView
    Friend WithEvents dgdgoodBR As System.Windows.Forms.DataGridView
    Friend WithEvents tsbJY As System.Windows.Forms.ToolStripButton

    Private Sub tbNm_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbNm.KeyPress
        Try
            ' Only digits, '-', '.', Backspace and Enter get through, so a quantity may be typed
            ' negative or fractional; text that still fails to parse throws later and is reported
            ' by the Catch.
            If (e.KeyChar <> ChrW(Keys.Back)) And (e.KeyChar <> ChrW(Keys.Enter)) And (e.KeyChar <> "-") And (e.KeyChar <> ".") And ((e.KeyChar < "0") Or (e.KeyChar > "9")) Then
                Beep() : Beep()
                e.KeyChar = ""
            End If
            If e.KeyChar = ChrW(Keys.Enter) And tbNm.Text.Trim <> String.Empty Then
                dv = db.RunSelectOle("SELECT ID FROM tb_sf")
                ' Exceeding the row limit (2056 or 2156, depending on regid) shows a message and
                ' stalls, but processing then continues with the charge below.
                If regid = True Then
                    If dv.Count > 2056 Then
                        If MessageBox.Show("您可能是盗版软件受害者，请与软件开发商联系购买正式版。" & vbCr & vbCr & "开发商:启新软件" & vbCr & "电 话：0000-0000000 10000000000" & vbCr & "Http://www.vendor.example" & vbCr & "QQ：00000000  Email:sales@vendor.example" & vbCr & vbCr & "是否登录启新软件官方网站?", "启新软件", MessageBoxButtons.YesNo, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                            Shell("explorer.exe   http://www.vendor.example", AppWinStyle.MinimizedFocus)
                        End If
                        ' A thread waiting on itself can never see itself finish, so this always
                        ' blocks the form's thread for the full 15 seconds.
                        System.Threading.Thread.CurrentThread.Join(15000)
                    End If
                Else
                    If dv.Count > 2156 Then
                        If MessageBox.Show("您的试用时间已到，请与软件开发商联系购买正式版。" & vbCr & vbCr & "开发商:启新软件" & vbCr & "电 话：0000-0000000 10000000000" & vbCr & "Http://www.vendor.example" & vbCr & "QQ：00000000  Email:sales@vendor.example" & vbCr & vbCr & "是否登录启新软件官方网站?", "启新软件", MessageBoxButtons.YesNo, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                            Shell("explorer.exe   http://www.vendor.example", AppWinStyle.MinimizedFocus)
                        End If
                        System.Threading.Thread.CurrentThread.Join(15000)
                    End If
                End If
                ' With chkJG checked, no line is added; focus moves to the price box instead.
                If chkJG.Checked = False Then
                    If tsbYP.Checked = True Then    '收费操作
                        ' Starting at -1 means that when no stock row matches, kc stays negative
                        ' and the refusal branch runs. With stock 10: quantity 3 gives 7 and 10
                        ' gives 0, both accepted; 11 gives -1 and is refused.
                        Dim kc As Double = -1
                        ' A stock row must match type, drug code, batch and purchase price
                        ' together, so the same drug in another batch or at another cost is
                        ' counted separately; with no such row the item is refused.
                        Dim cmdkc As New OleDbCommand("select * from tb_kc where 项目类型=? and 药品编码=? and 批号=? and 进价=?", OleCon)
                        ' OleDb binds by position, so these four must stay in the order of the ?
                        ' marks; a non-numeric type or cost throws here.
                        cmdkc.Parameters.AddWithValue("?", Convert.ToDouble(tbLX.Text.Trim()))
                        cmdkc.Parameters.AddWithValue("?", tbID.Text.Trim())
                        cmdkc.Parameters.AddWithValue("?", tbPH.Text.Trim())
                        cmdkc.Parameters.AddWithValue("?", Convert.ToDouble(tbJJ.Text.Trim()))
                        Dim dtkc As New DataTable
                        Using dakc As New OleDbDataAdapter(cmdkc)
                            dakc.Fill(dtkc)
                        End Using
                        ' If several stock rows match, only the first row's 库存数量 is used.
                        dv = New DataView(dtkc)
                        If dv.Table.Rows.Count > 0 Then
                            Dim jdkc As Double = dv(0)("库存数量")
                            Dim sfkc As Double = tbNm.Text
                            kc = jdkc - sfkc
                        End If
                        If kc >= 0 Then
                            Dim sngDJ As Double = Convert.ToDouble(tbPrice.Text.Trim())
                            Dim sngSL As Double = Convert.ToDouble(tbNm.Text.Trim())
                            ' For example, price 12.5 and quantity 2 give 25, which is written to
                            ' tbSum and inserted as 单项累计.
                            Dim sngDXLJ As Double = sngDJ * sngSL
                            tbSum.Text = sngDXLJ
                            Dim strinsert As String = "INSERT INTO tb_temp([id],[项目种类],[项目类型],[项目名称],[规格],[单位],[批号],[进价],[销价],[数量],[单项累计]) VALUES(?,?,?,?,?,?,?,?,?,?,?)"
                            Dim cmdinsert As New OleDbCommand
                            cmdinsert.Connection = OleCon
                            cmdinsert.CommandText = strinsert
                            ' The eleven values map one-to-one onto the eleven columns above and
                            ' are passed as strings, leaving type conversion to the database.
                            For Each sqlValue As String In New String() {tbID.Text.Trim, tbZL.Text.Trim, tbLX.Text.Trim, tbXMPY.Text.Trim, tbGG.Text.Trim, tbUnit.Text.Trim, tbPH.Text.Trim, tbJJ.Text.Trim, tbPrice.Text.Trim, tbNm.Text.Trim, tbSum.Text.Trim}
                                cmdinsert.Parameters.AddWithValue("?", sqlValue)
                            Next
                            OleCon.Open()
                            cmdinsert.ExecuteNonQuery()
                            ds.Clear()
                            BindDg()
                            ' The total is recomputed from all rows now bound in ds rather than
                            ' added incrementally. Format "f" gives two decimals, so 25 becomes
                            ' "25.00".
                            Dim Sum As Double = ds.Tables(0).Compute("sum(单项累计)", "")
                            tbHJ.Text = Format(Sum, "f")
                            Me.lblSum.Text = Me.tbHJ.Text
                            ' Resetting the paid amount to the new total discards any discounted
                            ' amount entered earlier.
                            tbSS.Text = tbHJ.Text
                            Clear()
                            OleCon.Close()
                        Else
                            MessageBox.Show("当前药品库存不足，不能收费!", "启新软件", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Clear()
                        End If
                    End If
                    ' This is a separate If, not ElseIf, so if both tsbYP and tsbJY are checked,
                    ' both branches run.
                    If tsbJY.Checked = True Then
                        If tbPrice.Text.Trim <> String.Empty Then


                            Dim number As Integer
                            ' The next number is computed first but written back to tbNo only
                            ' after the insert succeeds.
                            number = tbNo.Text + 1
                            Dim sngDJ As Double = Convert.ToDouble(tbPrice.Text.Trim())
                            Dim sngSL As Double = Convert.ToDouble(tbNm.Text.Trim())
                            Dim sngDXLJ As Double = sngDJ * sngSL
                            tbSum.Text = sngDXLJ
                            ' Batch and cost are fixed literals here, so only nine values are
                            ' bound, in the order of the array below.
                            Dim strinsert As String = "INSERT INTO tb_temp([id],[项目种类],[项目类型],[项目名称],[规格],[单位],[批号],[进价],[销价],[数量],[单项累计]) VALUES(?,?,?,?,?,?,'无','0',?,?,?)"
                            Dim cmdinsert As New OleDbCommand
                            cmdinsert.Connection = OleCon
                            cmdinsert.CommandText = strinsert
                            For Each sqlValue As String In New String() {tbID.Text.Trim, tbZL.Text.Trim, tbLX.Text.Trim, tbXMPY.Text.Trim, tbGG.Text.Trim, tbUnit.Text.Trim, tbPrice.Text.Trim, tbNm.Text.Trim, tbSum.Text.Trim}
                                cmdinsert.Parameters.AddWithValue("?", sqlValue)
                            Next
                            OleCon.Open()
                            cmdinsert.ExecuteNonQuery()
                            Me.tbNo.Text = number
                            ds.Clear()
                            BindDg()
                            Dim Sum As Double = ds.Tables(0).Compute("sum(单项累计)", "")
                            tbHJ.Text = Format(Sum, "f")
                            Me.lblSum.Text = Me.tbHJ.Text
                            tbSS.Text = tbHJ.Text
                            Clear()
                            OleCon.Close()
                        Else
                            MessageBox.Show("销售价格为空，不能收费!", "启新软件", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                            Clear()
                        End If
                    End If

                Else
                    tbPrice.Focus()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Closing here lets the next Enter call Open again; calling Open on a connection that
            ' is already open would throw.
            OleCon.Close()
        End Try
    End Sub
    Private Sub btnQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    Private Sub rbJC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Both radio handlers simply return the cursor to tbXMPY so typing can resume.
        tbXMPY.Focus()
    End Sub
    Private Sub rbYP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        tbXMPY.Focus()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If MessageBox.Show("是否重新打印发票?", "打印", MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
            Dim dt As DataTable
            Dim ds As DataSet
            Dim db As New DataBase
            ' Rows are grouped by 项目类型, which is stored as an id and returned under the alias 项目名称
            ' for the lookup below.
            ds = db.RunSelect("select max(票据号) as 票据号,max(病人姓名) as 病人姓名,max(项目类型) as 项目名称,sum(单项累计) as 金额,max(实收金额) as 实收金额,max(收费员) as 收费员,max(收费日期) as 收费日期 from tb_sf where 票据号='" + Me.lblNo.Text.Trim + "'-1 group by 项目类型")
            dt = ds.Tables(0)
            Try

                Dim dv As DataView
                Dim tbtemp As New DataTable
                tbtemp.Columns.Add("票据号")
                tbtemp.Columns.Add("项目名称")
                tbtemp.Columns.Add("病人姓名")
                ' Only the two amount columns are typed Decimal; the rest stay string columns for
                ' FrmBZFP.
                tbtemp.Columns.Add("金额", GetType(Decimal))
                tbtemp.Columns.Add("实收金额", GetType(Decimal))
                tbtemp.Columns.Add("收费员")
                tbtemp.Columns.Add("收费日期")
                tbtemp.Columns.Add("大写")
                For i As Integer = 0 To dt.Rows.Count - 1
                    Dim rowtemp As DataRow = tbtemp.NewRow
                    Dim typeId As String = ds.Tables(0).Rows(i)("项目名称")
                    dv = db.RunSelectOle("select * from tb_yplx where ID=" + typeId + "")
                    ' An id with no tb_yplx row makes dv(0) throw, so the Catch shows the message
                    ' and no bill form opens.
                    Dim typeName As String = dv(0)("lx")
                    rowtemp("票据号") = ds.Tables(0).Rows(i)("票据号")
                    rowtemp("项目名称") = typeName '表头项目名称与存入数据库的不同，此为中文名称，存入库中为id，不是中文
                    rowtemp("金额") = ds.Tables(0).Rows(i)("金额")
                    rowtemp("实收金额") = ds.Tables(0).Rows(i)("实收金额")
                    rowtemp("收费员") = ds.Tables(0).Rows(i)("收费员")
                    rowtemp("收费日期") = ds.Tables(0).Rows(i)("收费日期")
                    rowtemp("病人姓名") = ds.Tables(0).Rows(i)("病人姓名")
                    ' 大写 is filled from the same 实收金额 value through
                    ' conversion.ConvertToCapsString.
                    rowtemp("大写") = conversion.ConvertToCapsString(ds.Tables(0).Rows(i)("实收金额"))
                    tbtemp.Rows.Add(rowtemp)
                Next
                Dim frmBZFY As New FrmBZFP(tbtemp)
                frmBZFY.Show()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub
    Private Sub dgdGoodXM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgdGoodXM.LostFocus
        ' The lookup grids hide as soon as they lose focus, so they appear only while being used.
        dgdGoodXM.Visible = False
    End Sub
    Private Sub dgdGoodYS_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgdGoodYS.LostFocus
        dgdGoodYS.Visible = False
    End Sub
    Private Sub tscFS_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tscFS.KeyPress
        Dim dYH As Double
        ' Enter fills the paid amount only while tbSS is empty, so a value already there is kept.
        If e.KeyChar = ChrW(Keys.Enter) And Me.tbSS.Text.Trim = String.Empty Then
            If Me.tscFS.Text = "打折优惠" Then
                ' The value entered is the final amount after discount, not a rate. A cancelled
                ' or empty prompt leaves the paid amount as it is.
                If Double.TryParse(InputBox("请输入优惠后金额：", "优惠打折"), dYH) Then Me.tbSS.Text = Format(dYH, "f")
            ElseIf Me.tbHJ.Text.Trim <> String.Empty Then
                Me.tbSS.Text = Format(Double.Parse(Me.tbHJ.Text), "f")
            End If
        End If
    End Sub
    Private Sub tscFS_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tscFS.SelectedIndexChanged
        Dim dYH As Double
        ' Unlike the Enter handler, changing the selection always overwrites tbSS. The
        ' non-discount path copies tbHJ unformatted, since the charge path has already formatted
        ' it.
        If Me.tscFS.Text = "打折优惠" Then
            If Double.TryParse(InputBox("请输入优惠后金额：", "优惠打折"), dYH) Then Me.tbSS.Text = Format(dYH, "f")
        Else
            If Me.tbHJ.Text.Trim <> String.Empty Then
                Me.tbSS.Text = Me.tbHJ.Text
            End If
        End If
    End Sub
End Class
