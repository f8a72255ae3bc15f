Imports Microsoft.Reporting.WinForms
Public Class FrmPrintXSMX
    Dim db As New DataBase
    Dim dv As New DataView
    Private Sub FrmPrintXSMX_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Binds FrmXSJL.dt as it stands at load, so it must already hold the rows.
            ' DsPrint_销售明细 must match the report's dataset name.
            Dim rds As New ReportDataSource("DsPrint_销售明细", FrmXSJL.dt)
            Me.ReportViewer1.LocalReport.DataSources.Clear()
            Me.ReportViewer1.LocalReport.DataSources.Add(rds)
            dv = db.RunSelectOle("select 内容 from tb_system where 项目='单位名称'")
            ' With no 单位名称 row, the title is the plain name. With 内容 'X', it becomes 'X——药品销售记录表'.
            If dv.Count > 0 Then
                'Title Is the same case as you defined within Label1 in the RDLC.
                Dim p1 As ReportParameter = New ReportParameter("Title", dv(0).Item("内容").ToString & "——药品销售记录表")
                Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {p1})
            Else
                Dim p1 As ReportParameter = New ReportParameter("Title", "药品销售记录表")
                Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {p1})
            End If
            '修改报表标题
            Me.ReportViewer1.LocalReport.DisplayName = "启新软件药品销售记录表"
            ' Reached only when binding and parameters succeed. Otherwise the catch shows the
            ' message and nothing renders.
            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
