Imports System.Data.OleDb

''' <summary>
''' Lists every drug and charge item in tb_yp and hands that list to FrmPrintSFXM for printing.
''' </summary>
Public Class FrmSFXM
    '药品及收费项目
    Dim OleCon As New OleDbConnection(DataBase.oConn)
    ''' <summary>
    ''' Shared, so FrmPrintSFXM prints the list shown.
    ''' </summary>
    Public Shared dtPrint As DataTable

    Private Sub FrmSFXM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' There is no filter, so opening the form lists every item at once.
        btnFind_Click(Nothing, Nothing)
    End Sub

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        Try
            ' The columns of tb_yp fill those of dsSFXM by name.
            dtPrint = New DsPrint.dsSFXMDataTable
            ' Sorted by item kind first, then by number within each kind.
            Dim OleAda As New OleDbDataAdapter(New OleDbCommand("select * from tb_yp order by 项目种类,编号", OleCon))
            OleAda.Fill(dtPrint)
            dgvInfo.DataSource = dtPrint
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' Printing needs at least one listed item.
        If dgvInfo.Rows.Count > 0 Then
            Dim frm As New FrmPrintSFXM
            frm.Show()
        End If
    End Sub

    Private Sub btnQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuit.Click
        Me.Close()
    End Sub
End Class
