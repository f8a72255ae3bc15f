' Renders the doctor work statistics report on load from FrmYSTJ.dt. Its title is built from
' DataBase.strUnit, and the period bounds come from the shared fields dt1 and dt2. Callers must
' set dt1, dt2 and FrmYSTJ.dt before showing the form.
Imports Microsoft.Reporting.WinForms

Public Class FrmPrintYSTJ
    ''' <summary>
    ''' These fields are shared, so the caller can set the start and end of the period before the
    ''' form exists.
    ''' </summary>
    Public Shared dt1 As DateTime
    Public Shared dt2 As DateTime

    Private Sub FrmPrintYSTJ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            Me.ReportViewer1.LocalReport.DataSources.Clear()
            '在数据集文件中添加对数据源的引用
            Me.ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DsPrint_医生工作统计", FrmYSTJ.dt))

            '在刷新报表时可以为其传递一个参数值。 
            Dim Title As ReportParameter
            Dim Limit As ReportParameter
            Dim Limit2 As ReportParameter
            Title = New ReportParameter("rpt_BT", DataBase.strUnit + "    医生工作统计表")
            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {Title})
            ' CStr formats the date with the current culture, so the report receives it as text in
            ' that format.
            Limit = New ReportParameter("rptBegin", CStr(dt1))
            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {Limit})
            Limit2 = New ReportParameter("rptEnd", CStr(dt2))
            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {Limit2})


            '要在工具栏上显示的报表的显示名称。 
            Me.ReportViewer1.LocalReport.DisplayName = "启新软件医生工作统计表"
            Me.ReportViewer1.RefreshReport()

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub

End Class
