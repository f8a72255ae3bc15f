Imports Microsoft.Win32

Public Class MainTests
    <Fact>
    Public Sub TickedSystemOptionsOpenTheExpiryListAndTheDrugsToBuyAtStart()
        Ui.NewDatabase("update tb_system set 内容='1' where 项目='有效期预警'")
        Dim key As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\TelveRen\《belnerix》门诊收费系统\")
        key.SetValue("待购药品", "1")
        Dim opened As String() = Nothing
        Try
            Ui.RunMain(Sub(m) opened = m.MdiChildren.Select(Function(f) f.GetType().Name).ToArray())
        Finally
            key.SetValue("待购药品", "0")
        End Try
        Assert.Equal({"FrmYXQ", "FrmDGYP"}, opened)
    End Sub
End Class
