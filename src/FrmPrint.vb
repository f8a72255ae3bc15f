' Binds the stock-in table held by FrmRKCX to the report viewer, sets the Title parameter from the
' unit name stored in tb_system, and renders the report.
Imports Microsoft.Reporting.WinForms
Public Class FrmPrint
    Dim dtPrint As DataTable
    Dim db As New DataBase
    Dim dv As New DataView
    Private Sub FrmPrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.ReportViewer1.LocalReport.DataSources.Clear()
            ' The data source name must match the dataset name in the report definition, and
            ' FrmRKCX.dtPrint must already be filled when this form loads.
            Me.ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DsPrint_dtRKTJ", FrmRKCX.dtPrint))

            dv = db.RunSelectOle("select 内容 from tb_system where 项目='单位名称'")
            ' Without a 单位名称 row, a fixed title is used instead.
            If dv.Count > 0 Then
                Dim Title As New ReportParameter("Title", dv(0)("内容").ToString & "——药品入库统计表")
                Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {Title})
            Else
                Dim Title As New ReportParameter("Title", "启新软件(试用版)药品入库统计表")
                Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {Title})
            End If
            Me.ReportViewer1.LocalReport.DisplayName = "启新软件药品入库统计表"
            Me.ReportViewer1.RefreshReport()
        Catch ew As Exception
            MsgBox(ew.Message)
        End Try
       
    End Sub
End Class
