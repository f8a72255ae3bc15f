' Binds the pending-purchase table held by FrmDGYP to the report viewer, titles it with the unit
' name from tb_system, and renders it.
Imports Microsoft.Reporting.WinForms
Public Class FrmPrintDGYP
    Dim db As New DataBase
    Dim dv As New DataView
    Private Sub FrmPrintDGYP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.ReportViewer1.LocalReport.DataSources.Clear()
            ' FrmDGYP.dtPrint must be filled before this form opens, because the data source is
            ' read from it at load.
            Me.ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DsPrint_dtDGYP", FrmDGYP.dtPrint))

            dv = db.RunSelectOle("select 内容 from tb_system where 项目='单位名称'")
            If dv.Count > 0 Then
                Dim Title As New ReportParameter("Title", dv(0)("内容").ToString & "——待购药品统计表")
                Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {Title})
            Else
                Dim Title As New ReportParameter("Title", "待购药品统计表")
                Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {Title})
            End If
            Me.ReportViewer1.LocalReport.DisplayName = "启新软件待购药品统计表"
            Me.ReportViewer1.RefreshReport()
        Catch ew As Exception
            MsgBox(ew.Message)
        End Try
   
    End Sub
End Class
