Imports Microsoft.Reporting.WinForms

Public Class FrmBZFP
    Dim dtPrint As DataTable
    ''' <summary>
    ''' The ReportDataSource name must match a dataset name in the report definition.
    ''' </summary>
    Dim strSource As String = "DsPrint_dtFP"
    Dim strName As String = "门诊收费发票"
    Dim db As New DataBase
    Dim dv As New DataView

    Public Sub New(ByVal dt As DataTable)
        InitializeComponent()
        dtPrint = dt
    End Sub

    ' The classified invoice FrmFLFP shows its rows under its own data source and name.
    Protected Sub New(ByVal dt As DataTable, ByVal source As String, ByVal name As String)
        ' Chaining runs InitializeComponent and stores the table before the overrides, so the
        ' caption set here replaces the designer's.
        Me.New(dt)
        strSource = source
        strName = name
        Me.Text = "打印" + name
    End Sub

    Private Sub FrmBZFP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Clearing first leaves exactly one data source on the local report.
            Me.ReportViewer1.LocalReport.DataSources.Clear()
            Me.ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource(strSource, dtPrint))
            dv = db.RunSelectOle("select 内容 from tb_system where 项目='单位名称'")
            ' With a 单位名称 row the title is that value, "——", then strName; with none, a fixed
            ' prefix is used instead.
            If dv.Count > 0 Then
                Dim Title As New ReportParameter("Title", dv(0)("内容").ToString & "——" & strName)
                Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {Title})
            Else
                Dim Title As New ReportParameter("Title", "启新软件(试用版)" & strName)
                Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {Title})
            End If
            Me.ReportViewer1.LocalReport.DisplayName = "启新软件" & strName
            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
