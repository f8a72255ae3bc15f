Imports System.Data.OleDb

Public Class FrmYPIn
    '药品入库
    Dim db As New DataBase
    ''' <summary>
    ''' Items of 项目种类 1 for the picker; the save finds each staged line's item here again by 编号.
    ''' </summary>
    Dim dv As New DataView
    ''' <summary>
    ''' Staged lines shown in dgvInfo; they reach the database only through tsbSave, which empties
    ''' them after a successful run.
    ''' </summary>
    Dim dt As New DataTable
    Dim OleCon As New OleDbConnection(DataBase.oConn)
    ''' <summary>
    ''' The lines and the supplier of the last saved stock-in, read by FrmPrintYPRK.
    ''' </summary>
    Public Shared dtPrint As New DataTable
    Public Shared strGY As String

    Private Sub FrmYPIn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dv = db.RunSelectOle("select * from tb_yp where 项目种类=1 order by 编号")
        ' DataView.Find searches on the Sort key and throws without one; the ORDER BY does not set
        ' it.
        dv.Sort = "编号"
        cbbYP.DataSource = dv
        cbbYP.DisplayMember = "项目名称"
        cbbYP.ValueMember = "编号"
        dt.Columns.Add("药品编码")
        dt.Columns.Add("名称")
        dt.Columns.Add("规格")
        dt.Columns.Add("单位")
        dt.Columns.Add("批号")
        dt.Columns.Add("产地")
        ' Typed columns let the save read 数量 and 进价 as numbers and 有效期 as a date.
        dt.Columns.Add("有效期", Type.GetType("System.DateTime"))
        dt.Columns.Add("数量", Type.GetType("System.Decimal"))
        dt.Columns.Add("进价", Type.GetType("System.Decimal"))
        dgvInfo.DataSource = dt
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Val gives 0 for blank or non-numeric text, so such a quantity is refused; a blank cost
        ' price passes and is stored as 0.
        If cbbYP.SelectedIndex < 0 OrElse tbPH.Text.Trim = String.Empty OrElse Val(tbSL.Text) <= 0 Then
            MessageBox.Show("请选择药品并输入批号和数量！", "启新软件", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If
        Dim yp As DataRowView = cbbYP.SelectedItem
        dt.Rows.Add(yp("编号"), yp("项目名称"), yp("规格"), yp("单位"), tbPH.Text.Trim, tbCD.Text.Trim, dtpYXQ.Value.Date, Val(tbSL.Text), Val(tbJJ.Text))
        ' tbGY and dtpYXQ are not cleared, so they carry over to the next line.
        tbPH.Clear()
        tbCD.Clear()
        tbSL.Clear()
        tbJJ.Clear()
        cbbYP.Focus()
    End Sub

    Private Sub tsbSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSave.Click
        If dt.Rows.Count = 0 Then Return
        Try
            OleCon.Open()
            For Each r As DataRow In dt.Rows
                Dim yp As DataRowView = dv(dv.Find(r("药品编码")))
                ' A missing sale price becomes 0 through Val of its text.
                Dim sl As Double = r("数量"), jj As Double = r("进价"), sj As Double = Val(yp("售价").ToString)
                ' The same code, batch and cost price adds to the stock row; any other makes a new one.
                Dim cmd As New OleDbCommand("update tb_kc set 库存数量=库存数量+?,进价金额=进价金额+?,售价金额=售价金额+? where 药品编码=? and 批号=? and 进价=?", OleCon)
                ' Placeholders bind by position, so these calls follow the SQL's order; 10 units
                ' at cost 2.5 and sale price 4 add 10, 25 and 40.
                cmd.Parameters.AddWithValue("@sl", sl)
                cmd.Parameters.AddWithValue("@jjje", sl * jj)
                cmd.Parameters.AddWithValue("@sjje", sl * sj)
                cmd.Parameters.AddWithValue("@bm", r("药品编码"))
                cmd.Parameters.AddWithValue("@ph", r("批号"))
                cmd.Parameters.AddWithValue("@jj", jj)
                ' No row matched, so a new one is inserted holding this line as its whole stock.
                If cmd.ExecuteNonQuery() = 0 Then
                    cmd = New OleDbCommand("insert into tb_kc(药品编码,项目类型,药品名称,助记码,条形码,规格,单位,产地,批号,有效期,进价,售价,库存数量,进价金额,售价金额) values(?,?,?,?,'',?,?,?,?,?,?,?,?,?,?)", OleCon)
                    For Each v As Object In New Object() {r("药品编码"), yp("项目类型"), r("名称"), yp("拼音码"), r("规格"), r("单位"), r("产地"), r("批号"), r("有效期"), jj, sj, sl, sl * jj, sl * sj}
                        cmd.Parameters.AddWithValue("@v", v)
                    Next
                    cmd.ExecuteNonQuery()
                End If
                ' Every line gets a stock-in record in either branch, with the current time,
                ' DataBase.Name and the supplier text.
                cmd = New OleDbCommand("insert into tb_rk(药品编码,药品名称,规格,单位,批号,进价,入库数量,金额,有效期,入库日期,操作员,供药单位) values(?,?,?,?,?,?,?,?,?,?,?,?)", OleCon)
                For Each v As Object In New Object() {r("药品编码"), r("名称"), r("规格"), r("单位"), r("批号"), jj, sl, sl * jj, r("有效期"), Now, DataBase.Name, tbGY.Text.Trim}
                    cmd.Parameters.AddWithValue("@v", v)
                Next
                cmd.ExecuteNonQuery()
            Next
            ' ToTable copies the columns into a new table, so the print data outlives dt.Clear; an
            ' exception earlier leaves dt and the old dtPrint, with commands already run kept.
            dtPrint = dt.DefaultView.ToTable(False, "名称", "规格", "单位", "批号", "产地", "有效期", "数量", "进价")
            strGY = tbGY.Text.Trim
            dt.Clear()
            MessageBox.Show("药品入库成功！", "启新软件", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "启新软件", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            OleCon.Close()
        End Try
    End Sub

    Private Sub tsbPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbPrint.Click
        ' Prints the slip of the last saved stock-in.
        If dtPrint.Rows.Count > 0 Then
            Dim frm As New FrmPrintYPRK
            frm.Show()
        End If
    End Sub

    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Close()
    End Sub
End Class
