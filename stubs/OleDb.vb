' Stand-in for the Jet 4.0 OLE DB provider, which neither this machine nor Mono's OleDb has: the
' System.Data.OleDb classes and members that the program calls, compiled into it, handing the
' work on to SQLite through Mono.Data.Sqlite. It keeps the Jet behaviour the program relies on:
' ? placeholders bound by position (their names ignored), Fill opening and closing a closed
' connection, the Data Source as DataBase.oConn writes it, #date# literals and date text of the
' current culture stored and compared as dates.
Imports System.Globalization
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable
        Public ConnectionString As String
        Friend Sqlite As SqliteConnection

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public ReadOnly Property State() As ConnectionState
            Get
                If Sqlite Is Nothing Then Return ConnectionState.Closed
                Return Sqlite.State
            End Get
        End Property

        Public Sub Open()
            If State = ConnectionState.Open Then Throw New InvalidOperationException("连接已打开。")
            ' Data Source='…\MZSF.mdb ': the path is taken between the quotes, blanks trimmed.
            Dim m As Match = Regex.Match(ConnectionString, "Data Source\s*=\s*('([^']*)'|([^;]*))", RegexOptions.IgnoreCase)
            Dim path As String = (m.Groups(2).Value + m.Groups(3).Value).Trim().Replace("\"c, IO.Path.DirectorySeparatorChar)
            If Not File.Exists(path) Then Throw New FileNotFoundException("找不到文件 '" + path + "'。", path)
            Sqlite = New SqliteConnection("Data Source=" + path)
            Sqlite.Open()
        End Sub

        Public Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Close()
        End Sub

        ' SQLite's transaction holds every command of the connection until Commit or Rollback.
        Public Function BeginTransaction() As OleDbTransaction
            Return New OleDbTransaction With {.Sqlite = Sqlite.BeginTransaction()}
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class

    Public Class OleDbTransaction
        Friend Sqlite As SqliteTransaction

        Public Sub Commit()
            Sqlite.Commit()
        End Sub

        Public Sub Rollback()
            Sqlite.Rollback()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Friend Values As New List(Of Object)

        ' Jet binds by position: the name is not used.
        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            Values.Add(value)
        End Sub

        Public Sub Clear()
            Values.Clear()
        End Sub
    End Class

    Public Class OleDbCommand
        Implements IDisposable
        Public CommandText As String
        Public Connection As OleDbConnection
        Public Transaction As OleDbTransaction
        Public ReadOnly Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, Optional ByVal connection As OleDbConnection = Nothing)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public Function ExecuteNonQuery() As Integer
            Using cmd As SqliteCommand = ToSqlite()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Friend Function ToSqlite() As SqliteCommand
            If Connection Is Nothing OrElse Connection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("命令需要打开的可用连接。连接的当前状态为已关闭。")
            End If
            Dim cmd As SqliteCommand = Connection.Sqlite.CreateCommand()
            cmd.CommandText = JetSql(CommandText)
            For Each v As Object In Parameters.Values
                cmd.Parameters.Add(New SqliteParameter With {.Value = JetValue(v)})
            Next
            Return cmd
        End Function

        ' #…# literals, and quoted texts that are dates, become ISO date text.
        Private Shared Function JetSql(ByVal sql As String) As String
            Return Regex.Replace(sql, "'(?:[^']|'')*'|#([^#']+)#", Function(m As Match)
                                                                     Dim d As DateTime
                                                                     Dim text As String = If(m.Groups(1).Success, m.Groups(1).Value, m.Value.Substring(1, m.Length - 2))
                                                                     If AsDate(text, d) Then Return "'" + d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "'"
                                                                     Return m.Value
                                                                 End Function)
        End Function

        ' Dates and date text in the current culture are stored as ISO text, which SQLite orders
        ' as dates; number text is left to the column's affinity, which stores it as a number.
        Private Shared Function JetValue(ByVal v As Object) As Object
            Dim d As DateTime
            If TypeOf v Is DateTime Then Return CType(v, DateTime).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
            If TypeOf v Is String AndAlso AsDate(CStr(v), d) Then Return d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
            Return v
        End Function

        Private Shared Function AsDate(ByVal text As String, ByRef d As DateTime) As Boolean
            Dim f As DateTimeFormatInfo = CultureInfo.CurrentCulture.DateTimeFormat
            Dim patterns() As String = {f.ShortDatePattern + " " + f.LongTimePattern, f.ShortDatePattern, "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd"}
            Return DateTime.TryParseExact(text.Trim(), patterns, CultureInfo.CurrentCulture, DateTimeStyles.None, d)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Implements IDisposable
        Public SelectCommand As OleDbCommand

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Function Fill(ByVal dataSet As DataSet) As Integer
            Return Run(Function(a As SqliteDataAdapter) a.Fill(dataSet))
        End Function

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return Run(Function(a As SqliteDataAdapter) a.Fill(dataTable))
        End Function

        ' A closed connection is opened for the fill and closed again; an open one stays open.
        Private Function Run(ByVal fill As Func(Of SqliteDataAdapter, Integer)) As Integer
            Dim wasClosed As Boolean = SelectCommand.Connection.State <> ConnectionState.Open
            If wasClosed Then SelectCommand.Connection.Open()
            Try
                Using cmd As SqliteCommand = SelectCommand.ToSqlite(), a As New SqliteDataAdapter(cmd)
                    Return fill(a)
                End Using
            Finally
                If wasClosed Then SelectCommand.Connection.Close()
            End Try
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Namespace
