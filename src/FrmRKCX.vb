Imports System.Data.OleDb

Public Class FrmRKCX
    '入库查询
    Dim OleCon As New OleDbConnection(DataBase.oConn)
    ''' <summary>
    ''' The stock-in records listed last, read by FrmPrint.
    ''' </summary>
    Public Shared dtPrint As New DataTable

    Private Sub FrmRKCX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dtpBegin.Value = Now.Date
        ' Midnight tomorrow minus one second, so the between filter covers all of today: 00:00:00
        ' to 23:59:59.
        dtpEnd.Value = Now.Date.AddDays(1).AddSeconds(-1)
        ' Runs the search at once so today's stock-in records show on opening.
        btnFind_Click(Nothing, Nothing)
    End Sub

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        Try
            ' The two dates bind by position, begin first; the names @d1 and @d2 are not used for
            ' matching.
            Dim cmd As New OleDbCommand("select 药品编码,药品名称,规格,单位,批号,进价,入库数量,金额,有效期,入库日期,操作员 from tb_rk where 入库日期 between ? and ? order by 入库日期", OleCon)
            cmd.Parameters.AddWithValue("@d1", dtpBegin.Value)
            cmd.Parameters.AddWithValue("@d2", dtpEnd.Value)
            ' A new table on each search, so FrmPrint always reads the records from the most
            ' recent search.
            dtPrint = New DataTable
            Dim OleAda As New OleDbDataAdapter(cmd)
            OleAda.Fill(dtPrint)
            dgvInfo.DataSource = dtPrint
        Catch ex As Exception
            MessageBox.Show(ex.Message, "启新软件", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' Nothing is printed when the last search found no rows.
        If dtPrint.Rows.Count > 0 Then
            Dim frm As New FrmPrint
            frm.Show()
        End If
    End Sub

    Private Sub btnQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuit.Click
        Me.Close()
    End Sub
End Class
