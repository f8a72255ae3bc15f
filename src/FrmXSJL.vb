Imports System.Data.OleDb

Public Class FrmXSJL
    '查询销售记录
    Dim OleCon As New OleDbConnection(DataBase.oConn)
    ''' <summary>
    ''' Shared, so the print form reads the list shown: 销售明细 for the detail lines, 销售统计 for
    ''' the totals per drug.
    ''' </summary>
    Public Shared dt As DataTable

    Private Sub FrmXSJL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' From the 1st of this month 0:00:00 to today 23:59:59.
        dtpBegin.Value = Now.Date.AddDays(1 - Now.Day)
        dtpEnd.Value = Now.Date.AddDays(1).AddSeconds(-1)
        btnFind_Click(Nothing, Nothing)
    End Sub

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        Try
            ' Only drugs (项目种类 1) are sold; service lines are left out.
            Dim cmd As New OleDbCommand
            cmd.Connection = OleCon
            If rbMX.Checked Then
                cmd.CommandText = "select 收费日期,票据号,项目名称,项目规格,单位,批号,数量,销价,单项累计 as 售价金额,收费员,收费类型 from tb_sf" _
                    + " where 项目种类=1 and 收费日期 between ? and ? order by 收费日期,ID"
                dt = New DsPrint.销售明细DataTable
            Else
                cmd.CommandText = "select 项目ID as 编码,项目名称 as 名称,项目规格 as 规格,单位,sum(数量) as 总销量 from tb_sf" _
                    + " where 项目种类=1 and 收费日期 between ? and ? group by 项目ID,项目名称,项目规格,单位 order by 项目ID"
                dt = New DsPrint.销售统计DataTable
            End If
            cmd.Parameters.AddWithValue("?", dtpBegin.Value)
            cmd.Parameters.AddWithValue("?", dtpEnd.Value)
            Dim OleAda As New OleDbDataAdapter(cmd)
            OleAda.Fill(dt)
            dgvInfo.DataSource = dt
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        If dgvInfo.Rows.Count > 0 Then
            ' The print follows the list shown, not the option chosen since.
            If TypeOf dt Is DsPrint.销售明细DataTable Then
                Dim frm As New FrmPrintXSMX
                frm.Show()
            Else
                Dim frm As New FrmPrintXSTJ
                frm.Show()
            End If
        End If
    End Sub

    Private Sub btnQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuit.Click
        Me.Close()
    End Sub
End Class
