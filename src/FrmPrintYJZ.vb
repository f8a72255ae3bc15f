' Fills the report viewer when the form loads. It binds the table in FrmYJZ.dt under the data
' source name the report expects, sets the Title parameter from the unit name stored in tb_system,
' and then renders. FrmYJZ.dt must be filled before this form opens, because it is read only here.
Imports Microsoft.Reporting.WinForms

Public Class FrmPrintYJZ
    Dim db As New DataBase
    Dim dv As New DataView

    Private Sub FrmPrintYJZ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' Clearing first leaves only the source added next bound to the report.
            Me.ReportViewer1.LocalReport.DataSources.Clear()
            '在数据集文件中添加对数据源的引用
            Me.ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DsPrint_dtPTSF", FrmYJZ.dt))


            '在刷新报表时可以为其传递一个参数值。 
            Dim Title As ReportParameter
            Dim Title1 As ReportParameter
            dv = db.RunSelectOle("select 内容 from tb_system where 项目='单位名称'")
            ' With no unit-name row, a fixed trial title is used instead, so Title is set either
            ' way.
            If dv.Count > 0 Then
                Title = New ReportParameter("Title", dv(0)("内容").ToString + "——已结帐收费明细表")
                Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {Title})
            Else
                Title1 = New ReportParameter("Title", "启新软件(试用版)已结帐收费明细表")
                Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {Title1})
            End If
       

            '要在工具栏上显示的报表的显示名称。 
            Me.ReportViewer1.LocalReport.DisplayName = "启新软件已结帐收费明细表"
            Me.ReportViewer1.RefreshReport()

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try


    End Sub
End Class
