' Fills a report viewer with a title and shift totals when the form loads. The title is built from
' the unit-name row in tb_system, and the other parameters are read from members of FrmSFJB, so
' those values must be set before this form opens. Any error during loading is shown in a message
' box instead of being raised.
Imports Microsoft.Reporting.WinForms
Public Class FrmPrintSFJB
    Dim db As New DataBase
    Dim dv As New DataView
    Private Sub FrmPrintSFJB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Only the first returned row is used; if there are no rows, the title falls back to
            ' the plain report name.
            dv = db.RunSelectOle("select 内容 from tb_system where 项目='单位名称'")
            If dv.Count > 0 Then
                Dim Title As New ReportParameter("Title", dv(0).Item("内容").ToString & "收费交班表")
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {Title})
            Else
                Dim Title As New ReportParameter("Title", "收费交班表")
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {Title})
            End If
            ' Each parameter gets its own SetParameters call, and each name must match a parameter
            ' defined in the report.
            Dim Name As New ReportParameter("Name", FrmSFJB.StrName)
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {Name})
            Dim BeginTime As New ReportParameter("BeginTime", FrmSFJB.dtBegin)
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {BeginTime})
            Dim EndTime As New ReportParameter("EndTime", FrmSFJB.dtEnd)
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {EndTime})
            Dim YSJE As New ReportParameter("YSJE", FrmSFJB.dbYS)
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {YSJE})
            Dim SSJE As New ReportParameter("SSJE", FrmSFJB.dbSS)
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {SSJE})
            Dim YHJE As New ReportParameter("YHJE", FrmSFJB.dbYH)
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {YHJE})
            Dim YJJE As New ReportParameter("YJJE", FrmSFJB.dbYJ)
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {YJJE})

            ReportViewer1.LocalReport.DisplayName = "启新软件收费交班表"
            ' Rendering happens only after every parameter is set.
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
