Public Class FrmDGYP
    '待购药品统计
    Dim db As New DataBase
    ''' <summary>
    ''' The drugs below their 库存下限, read by FrmPrintDGYP.
    ''' </summary>
    Public Shared dtPrint As New DataTable

    Private Sub FrmDGYP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A drug with a limit and no stock at all is listed too, with its stock empty.
        dtPrint = db.RunSelectOle("select y.编号 as 药品编码,y.项目名称 as 药品名称,y.规格,y.单位,max(k.批号) as 批号,max(k.产地) as 产地,sum(k.库存数量) as 当前库存,y.库存下限" _
            + " from tb_yp y left join tb_kc k on k.药品编码=y.编号 where y.项目种类=1 and y.库存下限>0" _
            + " group by y.编号,y.项目名称,y.规格,y.单位,y.库存下限 having sum(k.库存数量) is null or sum(k.库存数量)<y.库存下限 order by y.编号").Table
        dgvInfo.DataSource = dtPrint
    End Sub

    Private Sub tsbPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbPrint.Click
        If dtPrint.Rows.Count > 0 Then
            Dim frm As New FrmPrintDGYP
            frm.Show()
        End If
    End Sub

    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Close()
    End Sub
End Class
