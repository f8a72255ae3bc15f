' On load, binds FrmYXQ.dt as the data of the near-expiry drug stock report, sets its Title
' parameter from the unit name in tb_system, and renders it. FrmYXQ.dt must be filled before this
' form opens.
Imports Microsoft.Reporting.WinForms

Public Class FrmPrintYXQ
    Dim db As New DataBase
    Dim dv As New DataView
   
    Private Sub FrmPrintYXQ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.ReportViewer1.LocalReport.DataSources.Clear()
            '在数据集文件中添加对数据源的引用
            Me.ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DsPrint_dtYXQ", FrmYXQ.dt))

            '在刷新报表时可以为其传递一个参数值。 
            Dim Title As ReportParameter
            Dim Title1 As ReportParameter
            dv = db.RunSelectOle("select 内容 from tb_system where 项目='单位名称'")
            ' Without a unit-name row, the title is the report name alone, so Title is always
            ' supplied.
            If dv.Count > 0 Then
                Title = New ReportParameter("Title", dv(0)("内容").ToString + "——近效期药品库存表")
                Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {Title})
            Else
                Title1 = New ReportParameter("Title", "近效期药品库存表")
                Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {Title1})
            End If
            '要在工具栏上显示的报表的显示名称。 
            Me.ReportViewer1.LocalReport.DisplayName = "启新软件近效期药品统计表"
            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception
            ' Errors from the query, the binding or the rendering are only shown in a message box.
            MsgBox(ex.Message)
        End Try

       
    End Sub

End Class
