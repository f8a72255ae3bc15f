' Builds a per-doctor tally of charges from tb_sf within the chosen date range, giving each
' doctor's overall sum and one sum per item type listed in tb_yplx. The grid binds to the Shared
' table dt, whose columns are created once and whose rows are rebuilt on every query. The rows end
' with a grand-total row. The filled grid can then be exported to Excel, or the date range can be
' handed to the print form.
Imports System.Data.OleDb
Imports System.Globalization

Public Class FrmYSTJ
    '医生工作统计
    Dim db As New DataBase
    Dim dv As New DataView
    ''' <summary>
    ''' Because dt is Shared, its columns and rows outlive each form instance, so every instance of
    ''' this form sees the same table.
    ''' </summary>
    Public Shared dt As New DataTable
    Public Sub DcExcel(ByVal DGV As DataGridView)
        '文件另存为Excel文件
        Dim i, j As Integer
        Dim ExcelApp As New Excel.Application
        ' From here on, any failing step is skipped and execution continues with the next
        ' statement, so a bad cell does not stop the export.
        On Error Resume Next '错误处理
        ExcelApp.Visible = True
        Dim xlWB As Excel.Workbook = ExcelApp.Workbooks.Add
        Dim xlWS As Excel.Worksheet = xlWB.ActiveSheet
        For i = 0 To DGV.Columns.Count - 1
            xlWS.Cells(1, i + 1).Value = DGV.Columns(i).HeaderText
            xlWS.Cells(1, i + 1).Font.Bold = True
        Next
        xlWS.Rows(2).select()
        For i = 0 To DGV.Rows.Count - 1
            For j = 0 To DGV.Columns.Count - 1
                ' Grid row i lands on sheet row i+2, because sheet row 1 holds the bold headers.
                xlWS.Cells(i + 2, j + 1).value = DGV(j, i).Value.ToString
            Next
        Next
    End Sub
    Private Sub dtAddCols()
        dt.Columns.Add("医生")
        ' The column order is fixed: 0 is the doctor, 1 is the total, and 2 onward hold one type
        ' each. The query loop starts at 2 and the totals loop at 1 on this basis.
        dt.Columns.Add("合计", Type.GetType("System.Decimal"))
        Dim dv1 As DataView = db.RunSelectOle("select lx from tb_yplx")
        If dv1.Count > 0 Then
            For i As Integer = 0 To dv1.Table.Rows.Count - 1
                ' Each type column is named by its lx text, which the query later uses to look up
                ' the matching id.
                dt.Columns.Add(dv1.Item(i).Item("lx"), Type.GetType("System.Decimal"))
            Next
        End If
    End Sub

    Private Sub FrmYSTJ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            '初始化参数及字段设置
            dt.Clear()
            ' The default range starts at midnight on the first of the current month and ends at
            ' the last second of today.
            dtpBegin.Value = Format(Now, "yyyy-MM-01 0:00:00")
            dtpEnd.Value = Format(Now, "yyyy-MM-dd 23:59:59")
            ' Columns are built only when dt has none, so later loads reuse the type list from the
            ' first load.
            If dt.Columns.Count = 0 Then dtAddCols()
            dgvInfo.DataSource = dt
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub tsbFind_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbFind.Click
        Try
            '查询
            dt.Clear()
            Dim dvCount As DataView, dv_lx As DataView
            Dim _Row As DataRow = Nothing
            dv = db.RunSelectOle("SELECT 姓名 FROM tb_doctor ORDER BY ID")
            If dv.Count > 0 Then
                For i As Integer = 0 To dv.Count - 1
                    _Row = dt.NewRow
                    _Row("医生") = dv.Item(i).Item("姓名")

                    ' SUM over no matching rows yields one row with a null value, whose ToString
                    ' is empty, so the branch below stores 0 instead.
                    dvCount = db.RunSelectOle("SELECT SUM(单项累计) AS 金额 FROM tb_sf WHERE 医生姓名='" & dv.Item(i).Item("姓名").ToString.Replace("'", "''") & _
                                              "' AND (收费日期 between #" & dtpBegin.Value & "# and #" & dtpEnd.Value & "#)")
                    If dvCount(0).Item("金额").ToString <> String.Empty Then
                        _Row("合计") = dvCount(0).Item("金额").ToString
                    Else
                        _Row("合计") = 0
                    End If
                    For j As Integer = 2 To dt.Columns.Count - 1
                        ' tb_sf stores the type as an id in 项目类型, so the id is fetched by the
                        ' column's name. If the name has no match, Item(0) throws, the Catch shows
                        ' the message, and dt is left partly filled.
                        dv_lx = db.RunSelectOle("select id from tb_yplx where lx='" & dt.Columns(j).ColumnName.Replace("'", "''") & "'")
                        ' The sum is aliased with the column name so that it can be read back by
                        ' the same name just below.
                        dvCount = db.RunSelectOle("select sum(单项累计) as " & dt.Columns(j).ColumnName & " from tb_sf " & _
                                                  "where 医生姓名='" & dv.Item(i).Item("姓名").ToString.Replace("'", "''") & "' and " & _
                                                  "(项目类型= " & dv_lx.Item(0).Item("id").ToString & ") and (收费日期 between #" & _
                                                  dtpBegin.Value & "# and #" & dtpEnd.Value & "#)")
                        If dvCount(0).Item(dt.Columns(j).ColumnName).ToString <> String.Empty Then
                            ' Each doctor's row is added only after all of its type columns are
                            ' filled.
                            _Row(dt.Columns(j).ColumnName) = dvCount(0).Item(dt.Columns(j).ColumnName)
                        Else
                            _Row(dt.Columns(j).ColumnName) = 0
                        End If
                    Next
                    dt.Rows.Add(_Row)
                Next
                ' Column sums are computed before this row is added, so the grand total never
                ' counts itself. For example, doctors with 10 and 5 give 15.
                _Row = dt.NewRow
                _Row.Item(0) = "合计："
                Dim sign As String = ""
                For j As Integer = 1 To dt.Columns.Count - 1
                    sign = dt.Columns(j).ColumnName
                    _Row.Item(j) = dt.Compute("sum(" & sign & ")", "")
                    dgvInfo.Columns(j).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    dgvInfo.Columns(j).DefaultCellStyle.Format = "F"
                Next
                dt.Rows.Add(_Row)
                dgvInfo.DataSource = dt
                dgvInfo.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue
                dgvInfo.CurrentCell = dgvInfo(0, dgvInfo.RowCount - 2)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub tsbOut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbOut.Click
        Try
            If dgvInfo.Rows.Count > 1 Then
                DcExcel(dgvInfo)
            Else
                MessageBox.Show("没有需要导出的数据!", "启新软件", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub tsbClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Close()
    End Sub

    Private Sub dgvInfo_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dgvInfo.RowPostPaint
        '行标
        Using b As SolidBrush = New SolidBrush(dgvInfo.RowHeadersDefaultCellStyle.ForeColor)
            ' ToString binds only to the literal 1, and VB turns that "1" back into a number
            ' before adding. Row index 0 therefore still draws as 1.
            e.Graphics.DrawString((e.RowIndex + 1.ToString(CultureInfo.CurrentUICulture)), dgvInfo.DefaultCellStyle.Font, _
                b, e.RowBounds.Location.X + 15, e.RowBounds.Location.Y + 4)
        End Using
    End Sub

    Private Sub tsbPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbPrint.Click
        If dgvInfo.RowCount > 1 Then
            ' The range reaches the print form through its shared fields, which must be set before
            ' it is shown.
            FrmPrintYSTJ.dt1 = dtpBegin.Value
            FrmPrintYSTJ.dt2 = dtpEnd.Value
            Dim f As New FrmPrintYSTJ
            f.WindowState = FormWindowState.Maximized
            f.ShowDialog()
        End If
    End Sub
End Class
