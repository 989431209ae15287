Imports System.IO
Imports System.Reflection

''' <summary>
''' What the tests share: fresh databases in a temporary working directory, made from the
''' program's own SQL, and the modal dialogs a test opens, recorded and closed.
''' </summary>
Public Module TestSupport
    Public Function FreshDatabases() As String
        conn.Close()
        connT.Close()
        connDoree.Close()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "mivatra-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(dir, "db"))
        For Each name As String In {"Elnetra", "THD", "doree"}
            Using c As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Path.Combine(dir, "db", name & ".mdb"))
                c.Open()
                Using cmd = c.CreateCommand()
                    cmd.CommandText = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "sql", name & ".sql"))
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        Next
        Environment.CurrentDirectory = dir
        Return dir
    End Function

    ''' <summary>Rows of a query on one of the test's databases, e.g. Query("Elnetra", "SELECT ...").</summary>
    Public Function Query(ByVal db As String, ByVal sql As String) As DataTable
        Dim t As New DataTable
        Using a As New Mono.Data.Sqlite.SqliteDataAdapter(sql, "Data Source=" & Path.Combine("db", db & ".mdb"))
            a.Fill(t)
        End Using
        Return t
    End Function

    ''' <summary>Writes rows straight into a test database, values bound to the ? marks in order.</summary>
    Public Sub Execute(ByVal db As String, ByVal sql As String, ByVal ParamArray values() As Object)
        Using c As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Path.Combine("db", db & ".mdb"))
            c.Open()
            Using cmd = c.CreateCommand()
                cmd.CommandText = sql
                For Each value As Object In values
                    cmd.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter With {.Value = value})
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Runs action while every modal dialog it opens is handed to onDialog (when given) and then
    ''' closed. Returns what each said: a message box's text, or another dialog's title.
    ''' </summary>
    Public Function Dialogs(ByVal action As Action, Optional ByVal onDialog As Action(Of Form) = Nothing) As List(Of String)
        Dim said As New List(Of String)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If Not f.Modal OrElse Not f.Visible Then Continue For
                    Dim text As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    If text IsNot Nothing Then
                        said.Add(CStr(text.GetValue(f)))
                    Else
                        said.Add(f.Text)
                        If onDialog IsNot Nothing Then onDialog(f)
                    End If
                    f.Close()
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return said
    End Function
End Module
