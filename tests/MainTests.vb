Imports Microsoft.Win32

Public Class MainTests
    <Fact>
    Public Sub TickedSystemOptionsOpenTheExpiryListAndTheDrugsToBuyAtStart()
        ' Turns on 有效期预警 in tb_system, the database switch for opening the expiry list at start.
        Ui.NewDatabase("update tb_system set 内容='1' where 项目='有效期预警'")
        Dim key As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\TelveRen\《belnerix》门诊收费系统\")
        ' 待购药品 is read from the machine-wide registry key, not from tb_system, so it is set there
        ' before the main window starts.
        key.SetValue("待购药品", "1")
        Dim opened As String() = Nothing
        Try
            ' The children are read at the first timer tick after the main window shows, so they
            ' are the windows that opened during its start.
            Ui.RunMain(Sub(m) opened = m.MdiChildren.Select(Function(f) f.GetType().Name).ToArray())
        Finally
            ' Reset in Finally because the registry outlives the test; left at 1, later tests'
            ' main windows would also open FrmDGYP.
            key.SetValue("待购药品", "0")
        End Try
        Assert.Equal({"FrmYXQ", "FrmDGYP"}, opened)
    End Sub

    ' 退出程序时自动备份数据库 ticked, leaving the main window copies the database to that day's
    ' file in Backup beside it; unticked, nothing is copied.
    <Fact>
    Public Sub TickedAutoBackupCopiesTheDatabaseWhenTheMainWindowClosesAndUntickedDoesNot()
        Dim key As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\TelveRen\《belnerix》门诊收费系统\")
        ' Each call makes a new database in its own folder, logs in as admin, exits from the
        ' toolbar and returns that day's expected backup path, so the ticked and unticked runs
        ' never share a Backup folder.
        Dim backupOf = Function(setting As String) As String
                           key.SetValue("自动备份", setting)
                           ' The doctor row marks this database, so finding it in the copy proves
                           ' the backup came from it.
                           Dim file As String = Ui.NewDatabase("INSERT INTO tb_doctor ([姓名]) VALUES ('李医生')")
                           Ui.WhenShown(Of FrmLogin)(Sub(f)
                                                         f.tbUser.Text = "admin"
                                                         f.tbPassword.Text = "123"
                                                         f.btnOK.PerformClick()
                                                     End Sub)
                           Ui.WhenShown(Of FrmMain)(Sub(m) m.tsbExit.PerformClick())
                           DataBase.Main()
                           Return IO.Path.Combine(IO.Path.GetDirectoryName(file), "Backup", "MZSF" + Now.ToString("yyyyMMdd") + ".mdb")
                       End Function
        Dim ticked As String, unticked As String
        Try
            ticked = backupOf("1")
            unticked = backupOf("0")
        Finally
            key.SetValue("自动备份", "0")
        End Try
        Assert.Equal("李医生", Ui.Scalar(ticked, "SELECT 姓名 FROM tb_doctor"))
        ' The whole Backup folder must be absent, not just that day's file.
        Assert.False(IO.Directory.Exists(IO.Path.GetDirectoryName(unticked)))
    End Sub
End Class
