' Lists drug stock batches that expire on or before a chosen date and still have nonzero stock,
' sorted by expiry. The find handler queries the database, binds the result to the grid, formats
' the columns and appends a totals row. Loading sets the date 180 days ahead and runs the search
' at once. The print handler copies the bound table, totals row included, into the shared field
' and opens the print form.
Imports System.Data.OleDb

Public Class FrmYXQ
    Dim db As New DataBase
    Dim ds As New DataSet
    Dim OleAda As New OleDbDataAdapter
    Dim OleCon As New OleDbConnection(DataBase.oConn)
    ''' <summary>
    ''' Shared, so a separate form can read the last printed result without a reference to this
    ''' form.
    ''' </summary>
    Public Shared dt As New DataTable

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        Try
            ds.Clear()
            ' The chosen date is placed inside # delimiters as an Access date literal, and
            ' zero-stock batches are filtered out.
            ds = db.RunSelect("select 药品编码,药品名称,规格,产地,单位,批号,售价,库存数量,售价金额 as 金额,有效期 from tb_kc" _
                + " where 有效期<=#" & dtpTime.Value & "# and 库存数量 <> 0 order by 有效期 ")
            ' With no matching rows, the grid keeps whatever it showed before.
            If ds.Tables(0).Rows.Count > 0 Then
                dgvInfo.DataSource = ds.Tables(0)
            End If
            If dgvInfo.Rows.Count > 1 Then
                dgvInfo.Columns("药品编码").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgvInfo.Columns("规格").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgvInfo.Columns("单位").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgvInfo.Columns("产地").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgvInfo.Columns("批号").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgvInfo.Columns("售价").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgvInfo.Columns("库存数量").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgvInfo.Columns("金额").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgvInfo.Columns("有效期").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgvInfo.Columns("售价").DefaultCellStyle.Format = "f"
                dgvInfo.Columns("库存数量").DefaultCellStyle.Format = "f"
                dgvInfo.Columns("金额").DefaultCellStyle.Format = "f"
                Dim dr As DataRow = ds.Tables(0).NewRow
                dr("药品名称") = "金额合计："
                ' The sum is taken before the totals row is added, so that row does not count
                ' itself: amounts 10.00 and 5.50 give 15.50.
                dr("金额") = ds.Tables(0).Compute("sum(金额)", "")
                ds.Tables(0).Rows.Add(dr)
                ' Colors the second-to-last grid row, which is the totals row when the grid ends
                ' with its blank new-row line.
                dgvInfo.Rows(dgvInfo.Rows.Count - 2).DefaultCellStyle.BackColor = Color.Aquamarine
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FrmYXQ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Default window: stock expiring within 180 days from today.
        dtpTime.Value = DateTime.Now.Date.AddDays(180)
        btnFind_Click(Nothing, Nothing)
    End Sub

    Private Sub btnQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuit.Click
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        If dgvInfo.Rows.Count > 1 Then
            ' The copy keeps the print data unchanged by later searches, which clear and replace
            ' ds.
            dt = ds.Tables(0).Copy()
            Dim frm As New FrmPrintYXQ
            frm.Show()
        End If
    End Sub

    Private Sub dgvInfo_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dgvInfo.RowPostPaint
        Using b As New SolidBrush(dgvInfo.RowHeadersDefaultCellStyle.ForeColor)
            ' Draws a one-based row number in the row header.
            e.Graphics.DrawString(e.RowIndex + 1.ToString(System.Globalization.CultureInfo.CurrentUICulture), dgvInfo.DefaultCellStyle.Font, b, e.RowBounds.Location.X + 20, e.RowBounds.Location.Y + 4)
        End Using
    End Sub

    Private Sub dtpTime_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dtpTime.KeyPress
        ' Enter only moves focus to the find button and does not run the search.
        If e.KeyChar = ChrW(Keys.Enter) Then
            btnFind.Focus()
        End If
    End Sub
End Class
