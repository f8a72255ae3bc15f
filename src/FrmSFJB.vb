Imports System.Data.OleDb

Public Class FrmSFJB
    '收费员交班
    Dim OleCon As New OleDbConnection(DataBase.oConn)
    ' Shared, so FrmPrintSFJB reads the figures shown.
    Public Shared StrName As String
    Public Shared dtBegin, dtEnd As Date
    Public Shared dbYS, dbSS, dbYH, dbYJ As Double

    Private Sub FrmSFJB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' From today 0:00 to now.
        dtpBegin.Value = Now.Date
        dtpEnd.Value = Now
        btnFind_Click(Nothing, Nothing)
    End Sub

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        Try
            ' One row per receipt of the logged-in cashier: 总金额 and 实收金额 are the bill's
            ' figures repeated on each of its lines, so each is taken once.
            Dim cmd As New OleDbCommand("select 票据号,max(病人姓名) as 病人姓名,max(总金额) as 应收金额,max(实收金额) as 实收金额,max(收费类型) as 收费类型,max(收费日期) as 收费日期 from tb_sf" _
                + " where 收费员=? and 收费日期 between ? and ? group by 票据号 order by 票据号", OleCon)
            cmd.Parameters.AddWithValue("?", DataBase.Name)
            cmd.Parameters.AddWithValue("?", dtpBegin.Value)
            cmd.Parameters.AddWithValue("?", dtpEnd.Value)
            Dim dt As New DataTable
            Dim OleAda As New OleDbDataAdapter(cmd)
            OleAda.Fill(dt)
            dgvInfo.DataSource = dt
            StrName = DataBase.Name
            dtBegin = dtpBegin.Value
            dtEnd = dtpEnd.Value
            dbYS = 0 : dbSS = 0 : dbYJ = 0
            For Each dr As DataRow In dt.Rows
                dbYS += dr("应收金额")
                dbSS += dr("实收金额")
                ' Bills charged to account (记帐收费) bring no money in, so none is handed over.
                If dr("收费类型").ToString <> "记帐收费" Then dbYJ += dr("实收金额")
            Next
            dbYH = dbYS - dbSS
            lblSum.Text = "收费员：" & StrName & "　应收金额：" & Format(dbYS, "f") & "　实收金额：" & Format(dbSS, "f") _
                & "　优惠金额：" & Format(dbYH, "f") & "　应交金额：" & Format(dbYJ, "f")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        If dgvInfo.Rows.Count > 0 Then
            Dim frm As New FrmPrintSFJB
            frm.Show()
        End If
    End Sub

    Private Sub btnQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuit.Click
        Me.Close()
    End Sub
End Class
