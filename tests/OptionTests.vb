''' <summary>
''' Saves a new print title through the 系统选项 screen, then reopens that screen from the same main
''' window to see whether the title is read back and stored in tb_system.
''' </summary>
Public Class OptionTests
    <Fact>
    Public Sub PrintTitleSavedInSystemOptionsShowsAtTheNextOpening()
        Dim file As String = Ui.NewDatabase()
        ' Answering No to the restart question keeps the program running, so the screen can be
        ' opened a second time.
        Dim messages As List(Of String) = Ui.AnswerMessages(DialogResult.No)
        Dim shownTitle As String = Nothing
        Ui.RunMain(Sub(m)
                                     ' Each watcher is set before its menu click, so it is already
                                     ' polling if the click only returns once the options form
                                     ' closes.
                                     Ui.WhenShown(Of FrmOption)(Sub(o)
                                                                    o.tbBT.Text = "新标题"
                                                                    o.btnSave.PerformClick()
                                                                End Sub)
                                     m.系统选项ToolStripMenuItem.PerformClick()
                                     Ui.WhenShown(Of FrmOption)(Sub(o)
                                                                    shownTitle = o.tbBT.Text
                                                                    o.Close()
                                                                End Sub)
                                     m.系统选项ToolStripMenuItem.PerformClick()
                                 End Sub)
        ' The save gives exactly one message, the restart prompt.
        Assert.Equal({"系统参数设置成功。重新启动软件后设置生效，是否重启？"}, messages)
        Assert.Equal("新标题", shownTitle)
        Assert.Equal("新标题", Ui.Scalar(file, "select 内容 from tb_system where 项目='打印标题'"))
    End Sub
End Class
