''' <summary>
''' Drives start-up through DataBase.Main, which shows the login form and then the main window on
''' success. Watchers are registered before Main is called because it blocks until the program ends.
''' One test tries a wrong and then a right password; the other cancels.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub WrongPasswordIsRefusedThenTheUserLogsInAndTheMainWindowShowsUserAndUnit()
        Ui.NewDatabase()
        Dim messages As List(Of String) = Ui.AnswerMessages(DialogResult.OK)
        Dim stayedOpen As Boolean
        Dim shownName As String = Nothing, shownUnit As String = Nothing
        Ui.WhenShown(Of FrmLogin)(Sub(f)
                                      f.tbUser.Text = "admin"
                                      f.tbPassword.Text = "12"
                                      f.btnOK.PerformClick()
                                      ' After the wrong password the login form must still be
                                      ' visible with bResult false.
                                      stayedOpen = f.Visible AndAlso Not f.bResult
                                      f.tbPassword.Text = "123"
                                      f.btnOK.PerformClick()
                                  End Sub)
        Ui.WhenShown(Of FrmMain)(Sub(f)
                                     shownName = f.tslName.Text
                                     shownUnit = f.tslUnit.Text
                                     f.Close()
                                 End Sub)
        DataBase.Main()
        Assert.Equal({"用户名或密码错误！"}, messages)
        Assert.True(stayedOpen)
        Assert.Equal("操作员：admin", shownName)
        ' No statements were added to the database, so the unit name comes from the schema file's
        ' own data.
        Assert.Equal("示例诊所", shownUnit)
        Assert.False(DataBase.regid)
    End Sub

    <Fact>
    Public Sub CancelledLoginEndsTheProgramWithoutTheMainWindow()
        Ui.NewDatabase()
        Dim mainShown As Boolean
        Ui.WhenShown(Of FrmLogin)(Sub(f) f.btnCancel.PerformClick())
        ' The watcher is kept so it can be stopped; left running, it would act on a later test's
        ' main window.
        Dim watch As Timer = Ui.WhenShown(Of FrmMain)(Sub(f)
                                                          mainShown = True
                                                          f.Close()
                                                      End Sub)
        DataBase.Main()
        watch.Stop()
        Assert.False(mainShown)
    End Sub
End Class
