' Builds the stock-in slip report when the form loads. It binds FrmYPIn.dtPrint as the report
' data, sets Title from the unit name in tb_system and GYDW from FrmYPIn.strGY, and then renders.
' Both shared values on FrmYPIn must be set before this form opens.
Imports Microsoft.Reporting.WinForms

Public Class FrmPrintYPRK
    Dim db As New DataBase
    Dim dv As New DataView

    Private Sub FrmPrintYPRK_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            Me.ReportViewer1.LocalReport.DataSources.Clear()
            '在数据集文件中添加对数据源的引用
            Me.ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DsPrint_dtYPRK", FrmYPIn.dtPrint))

            '在刷新报表时可以为其传递一个参数值。 
            '单位参数
            Dim Title As ReportParameter
            Dim Title1 As ReportParameter
            dv = db.RunSelectOle("select 内容 from tb_system where 项目='单位名称'")
            ' An empty result falls back to a fixed title, so Title is always set.
            If dv.Count > 0 Then
                Title = New ReportParameter("Title", dv(0)("内容").ToString + "药品入库单")
                Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {Title})
            Else
                Title1 = New ReportParameter("Title", "启新软件(试用版)药品入库单")
                Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {Title1})
            End If

            '供货单位参数
            Dim GYDW As ReportParameter
            ' Each SetParameters call passes a single parameter, and values set earlier, such as
            ' Title, stay in place.
            GYDW = New ReportParameter("GYDW", FrmYPIn.strGY)
            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {GYDW})

            '要在工具栏上显示的报表的显示名称。 
            Me.ReportViewer1.LocalReport.DisplayName = "启新软件药品入库单"
            Me.ReportViewer1.RefreshReport()

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub

End Class
