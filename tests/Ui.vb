' Helpers of the tests: a fresh database made from the schema, and answers to the windows that
' the program opens modally, given from a Windows Forms timer once the window shows.
Imports System.IO
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module Ui
    Private answering As Timer

    ''' <summary>
    ''' Makes MZSF.mdb in a new folder from src/MZSF.sql and the given statements, and points
    ''' DataBase.oConn at it as DataBase writes it. Returns the file's path.
    ''' </summary>
    Public Function NewDatabase(ByVal ParamArray sql() As String) As String
        Dim here As String = Path.GetDirectoryName(GetType(Ui).Assembly.Location)
        Dim dir As String = Path.Combine(Path.GetTempPath(), "mzsf" + Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Dim file As String = Path.Combine(dir, "MZSF.mdb")
        Using c As New SqliteConnection("Data Source=" + file)
            c.Open()
            Using cmd As SqliteCommand = c.CreateCommand()
                cmd.CommandText = IO.File.ReadAllText(Path.Combine(here, "MZSF.sql")) + String.Join(";" + vbLf, sql)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        DataBase.oConn = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source='" + dir + "\MZSF.mdb '; Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        Return file
    End Function

    ''' <summary>The first column of the first row that sql gives on the database file.</summary>
    Public Function Scalar(ByVal file As String, ByVal sql As String) As Object
        Using c As New SqliteConnection("Data Source=" + file)
            c.Open()
            Using cmd As SqliteCommand = c.CreateCommand()
                cmd.CommandText = sql
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>Runs act once, on the first visible open form of type T; returns the watching timer.</summary>
    Public Function WhenShown(Of T As Form)(ByVal act As Action(Of T)) As Timer
        Dim tm As New Timer With {.Interval = 100}
        AddHandler tm.Tick, Sub()
                                For Each f As Form In Application.OpenForms
                                    If TypeOf f Is T AndAlso f.Visible Then
                                        tm.Stop()
                                        act(CType(f, T))
                                        Return
                                    End If
                                Next
                            End Sub
        tm.Start()
        Return tm
    End Function

    ''' <summary>
    ''' Runs the main window, hands it to act once shown and closes it; an exception in act is
    ''' thrown again here.
    ''' </summary>
    Public Sub RunMain(ByVal act As Action(Of FrmMain))
        Dim failure As Exception = Nothing
        WhenShown(Of FrmMain)(Sub(m)
                                  Try
                                      act(m)
                                  Catch ex As Exception
                                      failure = ex
                                  Finally
                                      m.Close()
                                  End Try
                              End Sub)
        Application.Run(New FrmMain)
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>The text of the report that the open print form P shows; closes the form.</summary>
    Public Function Report(Of P As Form)() As String
        Dim frm As P = Application.OpenForms.OfType(Of P)().Single()
        Dim text As String = frm.Controls.OfType(Of Microsoft.Reporting.WinForms.ReportViewer)().Single().Controls(0).Text
        frm.Close()
        Return text
    End Function

    ''' <summary>
    ''' From now on answers every message box with the given button; returns the texts shown.
    ''' </summary>
    Public Function AnswerMessages(ByVal answer As DialogResult) As List(Of String)
        Dim texts As New List(Of String)
        If answering IsNot Nothing Then answering.Stop()
        answering = New Timer With {.Interval = 100}
        AddHandler answering.Tick, Sub()
                                       For Each f As Form In Application.OpenForms
                                           If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                                               texts.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                                               f.DialogResult = answer
                                               Exit For
                                           End If
                                       Next
                                   End Sub
        answering.Start()
        Return texts
    End Function
End Module
