Imports System.Data.OleDb

Public Class FrmYJZ
    '已结帐收费统计
    Dim OleCon As New OleDbConnection(DataBase.oConn)
    ''' <summary>
    ''' Shared, so FrmPrintYJZ prints the list shown, its 合计 row included.
    ''' </summary>
    Public Shared dt As DataTable

    Private Sub FrmYJZ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' From the 1st of this month 0:00:00 to today 23:59:59.
        dtpBegin.Value = Now.Date.AddDays(1 - Now.Day)
        dtpEnd.Value = Now.Date.AddDays(1).AddSeconds(-1)
        btnFind_Click(Nothing, Nothing)
    End Sub

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        Try
            ' Bills charged to account (记帐收费) are not settled yet, so they are left out.
            Dim cmd As New OleDbCommand("select 票据号,病人姓名,医生姓名,项目名称,项目规格,单位,数量,销价 as 单价,单项累计 as 小计,总金额,收费日期,收费员 from tb_sf" _
                + " where 收费类型<>'记帐收费' and 收费日期 between ? and ? order by 票据号,ID", OleCon)
            cmd.Parameters.AddWithValue("?", dtpBegin.Value)
            cmd.Parameters.AddWithValue("?", dtpEnd.Value)
            dt = New DsPrint.dtPTSFDataTable
            Dim OleAda As New OleDbDataAdapter(cmd)
            OleAda.Fill(dt)
            If dt.Rows.Count > 0 Then
                ' 总金额 is the bill's total repeated on each of its lines, so only 小计 is summed.
                Dim dr As DataRow = dt.NewRow
                dr("项目名称") = "合计："
                dr("小计") = dt.Compute("sum(小计)", "")
                dt.Rows.Add(dr)
            End If
            dgvInfo.DataSource = dt
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        If dgvInfo.Rows.Count > 0 Then
            Dim frm As New FrmPrintYJZ
            frm.Show()
        End If
    End Sub

    Private Sub btnQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuit.Click
        Me.Close()
    End Sub
End Class
