Imports Microsoft.Reporting.WinForms

Public Class FrmFLFP
    Dim dtPrint As DataTable
    Dim db As New DataBase
    Dim dv As New DataView

    Public Sub New(ByVal dt As DataTable)
        InitializeComponent()
        dtPrint = dt
    End Sub

    Private Sub FrmFLFP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.ReportViewer1.LocalReport.DataSources.Clear()
            Me.ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DsPrint_分类发票", dtPrint))
            dv = db.RunSelectOle("select 内容 from tb_system where 项目='单位名称'")
            If dv.Count > 0 Then
                Dim Title As New ReportParameter("Title", dv(0)("内容").ToString & "——门诊收费分类发票")
                Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {Title})
            Else
                Dim Title As New ReportParameter("Title", "启新软件(试用版)门诊收费分类发票")
                Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {Title})
            End If
            Me.ReportViewer1.LocalReport.DisplayName = "启新软件门诊收费分类发票"
            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
