' Lets the user view and change system settings, some kept as rows of the tb_system table and
' others as values under one application key in HKEY_LOCAL_MACHINE. On load, the form reads the
' print title, print ending and expiry-warning flag from the database, and reads the print layout,
' pending-medicine and auto-backup values from the registry. Saving writes all of these back
' through one shared connection and then offers to restart the application.
Imports Microsoft.Win32
Imports System.Data.OleDb
Public Class FrmOption
    Dim db As New DataBase
    Dim dv As New DataView
    ''' <summary>
    ''' Shared by the save handler, which opens it once for three updates and closes it in its
    ''' Finally block.
    ''' </summary>
    Dim OleCon As New OleDbConnection(DataBase.oConn)
    
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub FrmOption_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Each query must return a row, since Item(0) is read straight away; any exception
            ' stops loading at that step and only shows its message.
            dv = db.RunSelectOle("select * from tb_system where 项目='打印标题'")
            tbBT.Text = dv.Item(0).Item("内容")
            dv = db.RunSelectOle("select * from tb_system where 项目='打印结尾'")
            tbJW.Text = dv.Item(0).Item("内容")
            dv = db.RunSelectOle("select 内容 from tb_system where 项目='有效期预警'")
            ' The value is stored as the text "1" or "0", and late-bound comparison turns "1" into
            ' 1, so "1" ticks the box and anything else clears it.
            Select Case dv.Item(0).Item("内容")
                Case 1
                    Me.chkYXQ.Checked = True
                Case Else
                    Me.chkYXQ.Checked = False
            End Select
            Dim reg As RegistryKey
            reg = Registry.LocalMachine.OpenSubKey("SoftWare\TelveRen\《belnerix》门诊收费系统\")

            ' These cases map the layout text that save writes from cboFP.Text back to an index
            ' from 0 to 5; any other text leaves the combo's selection unchanged.
            Select Case reg.GetValue("打印设置")
                Case "小票(5.8*10)"
                    Me.cboFP.SelectedIndex = 0
                Case "套打(18.5*10.2)"
                    Me.cboFP.SelectedIndex = 1
                Case "套打(19*10.5)"
                    Me.cboFP.SelectedIndex = 2
                Case "打印(241-3)"
                    Me.cboFP.SelectedIndex = 3
                Case "山东医院门诊发票"
                    Me.cboFP.SelectedIndex = 4
                Case "灵壁县收费收据"
                    Me.cboFP.SelectedIndex = 5
            End Select

            ' Registry flags are written as the strings "1" or "0", so the match works the same
            ' way as for the expiry flag.
            Select Case reg.GetValue("待购药品")
                Case 1
                    Me.chkDGYP.Checked = True
                Case Else
                    Me.chkDGYP.Checked = False
            End Select

            Select Case reg.GetValue("自动备份")
                Case 1
                    Me.chkAuto.Checked = True
                Case Else
                    Me.chkAuto.Checked = False
            End Select
            reg.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim ole As OleDbCommand
        Dim strBT As String
        Dim strJW As String
        Dim strINTO As String
        Try
            strBT = "update tb_system set 内容=? where 项目='打印标题'"
            strJW = "update tb_system set 内容=? where 项目='打印结尾'"
            If Me.chkYXQ.Checked Then
                strINTO = "update tb_system set 内容='1' where 项目='有效期预警'"
            Else
                strINTO = "update tb_system set 内容='0' where 项目='有效期预警'"
            End If
            ' One command object runs all three updates. The OleDb "?" placeholders are
            ' positional, so parameters are cleared before the next statement's value is added.
            ole = New OleDbCommand
            ole.Connection = OleCon
            ole.CommandText = strBT
            ole.Parameters.AddWithValue("?", tbBT.Text.Trim())
            OleCon.Open()
            ole.ExecuteNonQuery()
            ole.Parameters.Clear()
            ole.CommandText = strJW
            ole.Parameters.AddWithValue("?", tbJW.Text.Trim())
            ole.ExecuteNonQuery()
            ole.Parameters.Clear()
            ole.CommandText = strINTO
            ole.ExecuteNonQuery()

            Dim sr As RegistryKey
            ' CreateSubKey opens the key if it already exists. Writing under LocalMachine needs
            ' write access, and a failure lands in the Catch after the database updates have
            ' already run.
            sr = Registry.LocalMachine.CreateSubKey("Software\TelveRen\《belnerix》门诊收费系统\")
            sr.SetValue("打印设置", Me.cboFP.Text.Trim())
            Dim sr2 As RegistryKey
            sr2 = Registry.LocalMachine.CreateSubKey("Software\TelveRen\《belnerix》门诊收费系统\")
            If Me.chkAuto.Checked Then
                sr2.SetValue("自动备份", "1")
            Else
                sr2.SetValue("自动备份", "0")
            End If

            Dim sr3 As RegistryKey
            sr3 = Registry.LocalMachine.CreateSubKey("Software\TelveRen\《belnerix》门诊收费系统\")
            If Me.chkDGYP.Checked Then
                sr3.SetValue("待购药品", "1")
            Else
                sr3.SetValue("待购药品", "0")
            End If
            sr.Close()
            sr2.Close()
            sr3.Close()

            ' Settings only take effect after a restart, so Yes restarts the application and No
            ' just closes the form.
            Dim myResult As DialogResult = MessageBox.Show("系统参数设置成功。重新启动软件后设置生效，是否重启？", "启新软件", MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            If myResult = Windows.Forms.DialogResult.Yes Then
                Application.Restart()
            Else
                Me.Close()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            OleCon.Close()
        End Try

    End Sub
    Private Sub tbBT_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbBT.KeyPress
        ' Enter moves focus through title, ending and then Save, so the form can be filled in from
        ' the keyboard.
        If e.KeyChar = Chr(Keys.Enter) Then
            Me.tbJW.Focus()
        End If
    End Sub
    Private Sub tbJW_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbJW.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            Me.btnSave.Focus()
        End If
    End Sub

End Class
