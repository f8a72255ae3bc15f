Imports System.Data.OleDb

Public Class FrmSFTJ
    '收费项目收款统计
    Dim OleCon As New OleDbConnection(DataBase.oConn)
    ''' <summary>
    ''' Shared, so FrmPrintSFTJ prints the list shown, its 合计 row included.
    ''' </summary>
    Public Shared dtPrint As DataTable

    Private Sub FrmSFTJ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' From the 1st of this month 0:00:00 to today 23:59:59.
        dtpBegin.Value = Now.Date.AddDays(1 - Now.Day)
        ' Midnight tomorrow minus one second, so today is included up to 23:59:59.
        dtpEnd.Value = Now.Date.AddDays(1).AddSeconds(-1)
        btnFind_Click(Nothing, Nothing)
    End Sub

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        Try
            ' One row per charge line, not per bill, ordered by bill number and then by line ID.
            Dim cmd As New OleDbCommand("select 票据号,项目名称,项目规格,单位,数量,销价,单项累计 as 售价金额,收费员,收费类型,收费日期 from tb_sf" _
                + " where 收费日期 between ? and ? order by 票据号,ID", OleCon)
            cmd.Parameters.AddWithValue("?", dtpBegin.Value)
            cmd.Parameters.AddWithValue("?", dtpEnd.Value)
            ' A typed table from DsPrint, which the adapter fills by column name; the alias 售价金额
            ' matches its column.
            dtPrint = New DsPrint.dtSFTJDataTable
            Dim OleAda As New OleDbDataAdapter(cmd)
            OleAda.Fill(dtPrint)
            ' The total row is added only when lines were found, so an empty search leaves an
            ' empty list.
            If dtPrint.Rows.Count > 0 Then
                Dim dr As DataRow = dtPrint.NewRow
                dr("项目名称") = "合计："
                ' Compute runs before the total row is added, so the total is not counted in
                ' itself; the other columns of that row stay empty.
                dr("售价金额") = dtPrint.Compute("sum(售价金额)", "")
                dtPrint.Rows.Add(dr)
            End If
            dgvInfo.DataSource = dtPrint
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' The row count includes the 合计 row.
        If dgvInfo.Rows.Count > 0 Then
            Dim frm As New FrmPrintSFTJ
            frm.Show()
        End If
    End Sub

    Private Sub btnQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuit.Click
        Me.Close()
    End Sub
End Class
