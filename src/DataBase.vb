' Starts the program and provides its database access over an Access file through OLE DB. Main
' reads settings from the registry, loads the unit name from tb_system, checks the stored
' registration code against one derived by chained MD5 hashing, then shows the login form and runs
' the main form only if login succeeds. Each query method opens the shared connection, runs one
' statement and closes it again in Finally, so a later call reopens the same connection object.
Imports System.Security.Cryptography.MD5CryptoServiceProvider
Imports Microsoft.Win32
Imports System.Security.Cryptography
Imports System.Text
Public Class DataBase
    Public Shared UserId As String = ""
    Public Shared Name As String
    Public Shared regid As Boolean
    Public Shared strPrint As String
    Public Shared strUnit As String
    Public Shared oConn As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source='" + Application.StartupPath + "\MZSF.mdb '; Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
    Public Shared blnAutoBak As Boolean
    <STAThread()>
    Public Shared Sub Main()
        Application.EnableVisualStyles()
        Dim rkx1 As RegistryKey
        rkx1 = Registry.LocalMachine.OpenSubKey("SoftWare\TelveRen\《belnerix》门诊收费系统\", True)
        ' The registry key must exist, since its values are read with no check. Auto backup is on
        ' only when the stored value equals "1".
        blnAutoBak = rkx1.GetValue("自动备份") = "1"
        Dim db As New DataBase
        Dim dv As New DataView
        ' The unit name is read before the registration check because it feeds the hash that the
        ' code is checked against.
        dv = db.RunSelectOle("SELECT 内容 FROM tb_system WHERE 项目='单位名称'")
        If dv.Count > 0 Then
            strUnit = dv(0)!内容.ToString
        Else
            strUnit = "启新软件试用版"
        End If

        Dim mi, tsm, zce, ot, hhm, jqm, h, s, x As String
        ' Only a 25-character code is checked, which matches the five 5-character slices built
        ' below. Any other length leaves regid False without a message.
        If rkx1.GetValue("注册码").ToString.Length = 25 Then
            tsm = "QISOFTMZSF2009"
            jqm = rkx1.GetValue("机器码")
            mi = db.MD5Str(tsm).ToUpper
            ' The stored machine code must equal the uppercase MD5 of the fixed string. If it does
            ' not, Main shows an error and returns before the login form.
            If jqm = mi Then
                tsm = StrUnit
                hhm = db.MD5Str(tsm).ToUpper
                zce = db.MD5Str("QISOFTMZSF2009").ToUpper + hhm
                zce = StrReverse(zce)
                ' Both hashes are 32 hex characters, so the reversed text has 64 characters and h
                ' is "64".
                h = zce.Length.ToString
                s = Mid(zce, 6, 26)
                x = Left(zce, 5)
                ot = Right(zce, 36)
                zce = s + x + h + ot
                zce = db.MD5Str(zce)
                Dim sx, sy, sz, sm, xt As String
                ' Mid takes a start and a length, not an end. On the 32-character hash, a slice
                ' that reaches past the end is cut short or left empty.
                sx = Mid(zce, 1, 5)
                sy = Mid(zce, 7, 12)
                sz = Mid(zce, 16, 26)
                sm = Mid(zce, 27, 38)
                xt = Mid(zce, 58, 62)
                Dim zc As String = sx + sz + sm + xt + sx
                mi = db.MD5Str(zc).ToUpper
                tsm = StrReverse(mi)
                tsm = db.MD5Str(tsm).ToUpper
                hhm = db.MD5Str(tsm).ToUpper
                Dim b_1, b_2, b_3, b_4, b_5 As String
                ' Five 5-character slices starting at positions 2, 8, 14, 20 and 26 of the
                ' uppercase hash give the 25-character expected code.
                b_1 = Mid(hhm, 2, 5)
                b_2 = Mid(hhm, 8, 5)
                b_3 = Mid(hhm, 14, 5)
                b_4 = Mid(hhm, 20, 5)
                b_5 = Mid(hhm, 26, 5)
                Dim ok, qz As String
                ok = b_1 + b_2 + b_3 + b_4 + b_5
                qz = rkx1.GetValue("注册码").ToString
                If ok = qz Then
                    regid = True
                Else
                    regid = False
                End If
            Else
                MessageBox.Show("注册信息不正确,请您遵守《软件著作权保护法》!" + Chr(13) + Chr(13) + "如需正常使用本软件请联系:13800000000 QQ:10000000 谢谢合作！", "启新软件", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
        Else
            regid = False
        End If

        '下边不要动
        Dim FrmLogin As New FrmLogin
        FrmLogin.ShowDialog()

        If FrmLogin.bResult = True Then
            Dim FrmMain As New FrmMain
            Application.Run(FrmMain)
        End If
    End Sub
    ''' <summary>
    ''' Returns 32 lowercase hex digits, which callers upper-case as needed. ASCIIEncoding turns
    ''' each non-ASCII character, such as Chinese text, into '?' before hashing.
    ''' </summary>
    Public Function MD5Str(ByVal raw As String) As String
        ' MD5类是抽象的，所以使用Create工厂方法创建实例
        Dim md5 As System.Security.Cryptography.MD5 = System.Security.Cryptography.MD5.Create()
        Dim outStr As New StringBuilder()
        Dim i As New ASCIIEncoding
        ' 计算指定字节数组的哈希值
        ' GetBytes方法将字符串转化为字节数组，并指定编码方式
        Dim stream As Byte() = md5.ComputeHash(i.GetBytes(raw))
        For Each b As Byte In stream
            ' 格式化字符串，X2表示两位十六进制数，不足两位在前面补0
            outStr.Append(b.ToString("x2"))
        Next
        Return outStr.ToString()
    End Function
    Public OleConn As OleDb.OleDbConnection
    Public Sub Open()
        ' The connection is created only once per instance and then reused, opened again after
        ' each Close.
        If OleConn Is Nothing Then
            OleConn = New OleDb.OleDbConnection(oConn)
            OleConn.Open()
        ElseIf OleConn.State = ConnectionState.Closed Then
            OleConn.Open()
        End If
    End Sub
    Public Sub Close()
        If Not OleConn Is Nothing Then
            OleConn.Close()
        End If
    End Sub
    ''' <summary>
    ''' Returns the first table's default view. After an error it shows the message and returns
    ''' Nothing.
    ''' </summary>
    Public Function RunSelectOle(ByVal sOleString As String) As DataView
        Try
            Open()


            Dim dsOle As New DataSet
            Dim daOle As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(sOleString, OleConn)
            daOle.Fill(dsOle)
            Return dsOle.Tables(0).DefaultView
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            Close()
        End Try
    End Function
    ''' <summary>
    ''' Returns True when the statement runs and False after showing the error.
    ''' </summary>
    Public Function RunDelOrInsOle(ByVal sOleString As String)
        Try
            Open()
            Dim xcom As New OleDb.OleDbCommand(sOleString, OleConn)
            xcom.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return False
        Finally
            Close()
        End Try
    End Function
    ''' <summary>
    ''' Returns the whole filled DataSet. On error it returns Nothing after a message box.
    ''' </summary>
    Public Function RunSelect(ByVal sString As String) As DataSet
        Try
            Open()
            Dim ds As New DataSet
            Dim da As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(sString, OleConn)
            da.Fill(ds)
            Return ds
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Close()
        End Try
    End Function
End Class
