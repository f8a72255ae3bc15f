Imports System.Data.OleDb

''' <summary>
''' Checks the typed user name and password against tb_user; on a match it stores the user's ID and
''' name in DataBase and closes, and the caller reads bResult to learn whether to go on.
''' </summary>
Public Class FrmLogin
    ''' <summary>
    ''' True once a user has logged in; DataBase.Main starts the main window only then.
    ''' </summary>
    Public bResult As Boolean = False

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            Dim dt As New DataTable
            ' OLE DB placeholders are positional, so the user name has to be added before the
            ' password; the names given to AddWithValue play no part. The user name is trimmed,
            ' the password is compared as typed.
            Using da As New OleDbDataAdapter("select ID,用户名 from tb_user where 用户名=? and 密码=?", New OleDbConnection(DataBase.oConn))
                da.SelectCommand.Parameters.AddWithValue("?", tbUser.Text.Trim)
                da.SelectCommand.Parameters.AddWithValue("?", tbPassword.Text)
                da.Fill(dt)
            End Using
            ' Only the first matching row is used. On no match the form stays open with the
            ' password selected for retyping.
            If dt.Rows.Count > 0 Then
                DataBase.UserId = dt.Rows(0)("ID").ToString
                DataBase.Name = dt.Rows(0)("用户名").ToString
                bResult = True
                Me.Close()
            Else
                MessageBox.Show("用户名或密码错误！", "启新软件", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                tbPassword.SelectAll()
                tbPassword.Focus()
            End If
        Catch ex As Exception
            ' A failed query, such as an unreachable database, is shown here and leaves bResult
            ' False.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Closing without a match leaves bResult False.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
