''' <summary>
''' Seeds two doctors, two item types and four bill lines, one of them dated 2020, then opens the
''' statistics form from the main window, searches, exports and prints. The shared FrmYSTJ.dt is
''' read after the search, the export through the grid of the window titled Excel, and the report as
''' the text its viewer shows. For 张医生, 24 of type 1 and 10 of type 2 give 34; 李医生 has 9.5, the 2020
''' line of 7 being left out; the total row is 43.5, split 33.5 and 10. The sheet carries the same
''' rows under a header.
''' </summary>
Public Class DoctorStatisticsTests
    <Fact>
    Public Sub DoctorTotalsPerItemTypeMatchTheBillsAndAreExportedAndPrinted()
        Dim day As String = Today.ToString("yyyy-MM-dd")
        Ui.NewDatabase("insert into tb_doctor(姓名) values ('张医生'),('李医生')",
                       "insert into tb_yplx(lx) values ('西药'),('诊疗')",
                       "insert into tb_sf(票据号,医生姓名,项目类型,单项累计,收费日期) values (1,'张医生',1,24,'" + day + " 10:00:00'),(1,'张医生',2,10,'" + day + " 10:00:00'),(2,'李医生',1,9.5,'" + day + " 11:00:00'),(3,'李医生',1,7,'2020-01-01 11:00:00')")
        Dim rows As New List(Of String), sheet As New List(Of String), report As String = Nothing
        Ui.RunMain(Sub(m)
                                     m.医生工作统计ToolStripMenuItem.PerformClick()
                                     Dim f As FrmYSTJ = m.MdiChildren.OfType(Of FrmYSTJ).Single()
                                     f.tsbFind.PerformClick()
                                     For Each r As DataRow In FrmYSTJ.dt.Rows
                                         rows.Add(String.Join("|", r.ItemArray))
                                     Next
                                     f.tsbOut.PerformClick()
                                     Dim excel As Form = Application.OpenForms.OfType(Of Form).Single(Function(x) x.Text = "Excel")
                                     For Each r As DataGridViewRow In CType(excel.Controls(0), DataGridView).Rows
                                         sheet.Add(String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value)))
                                     Next
                                     excel.Close()
                                     Ui.WhenShown(Of FrmPrintYSTJ)(Sub(p)
                                                                       report = p.ReportViewer1.Controls(0).Text
                                                                       p.Close()
                                                                   End Sub)
                                     f.tsbPrint.PerformClick()
                                 End Sub)
        Assert.Equal({"张医生|34|24|10", "李医生|9.5|9.5|0", "合计：|43.5|33.5|10"}, rows.Take(3))
        Assert.Equal({"医生|合计|西药|诊疗", "张医生|34|24|10", "李医生|9.5|9.5|0", "合计：|43.5|33.5|10"}, sheet.Take(4))
        Assert.Contains("rpt_BT：" + DataBase.strUnit + "    医生工作统计表", report)
        Assert.Contains("李医生", report)
    End Sub
End Class
