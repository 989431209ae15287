Imports System.Data.OleDb

Module Module_NshaT
    ''' <summary>
    ''' What the activity forms share, on Elnetra.mdb but for Fill_Table, which reads the database
    ''' cn names. In each routine the values bind to the ? marks of the SQL in order.
    ''' </summary>
    Public Sub Fill_Table(ByVal tbl As DataTable, ByVal Sql As String, ByVal cn As String, ByVal values() As Object)
        Dim dA As New OleDbDataAdapter(Sql, cn)
        For Each value As Object In values
            dA.SelectCommand.Parameters.AddWithValue("?", value)
        Next
        dA.Fill(tbl)
        dA.Dispose()
    End Sub

    ''' <summary>True when the query returns a row.</summary>
    Public Function Found(ByVal Sql As String, ByVal ParamArray values() As Object) As Boolean
        Dim tbl As New DataTable
        Fill_Table(tbl, Sql, connString, values)
        Return tbl.Rows.Count > 0
    End Function

    ''' <summary>
    ''' Fills a list or combo box. The members are set before the data, so the selection events
    ''' that binding raises already read the right value.
    ''' </summary>
    Public Sub Lod_List(ByVal box As ListControl, ByVal Sql As String, ByVal member As String, ByVal value As String, ByVal ParamArray values() As Object)
        Try
            Dim tbl As New DataTable
            Fill_Table(tbl, Sql, connString, values)
            box.DisplayMember = member
            box.ValueMember = value
            box.DataSource = tbl
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>Runs one statement on conn. A failure is thrown to the caller.</summary>
    Public Sub Exec_NshaT(ByVal Sql As String, ByVal ParamArray values() As Object)
        Dim com As New OleDbCommand(Sql, conn)
        For Each value As Object In values
            com.Parameters.AddWithValue("?", value)
        Next
        If conn.State = ConnectionState.Closed Then conn.Open()
        com.ExecuteNonQuery()
        conn.Close()
    End Sub

    ''' <summary>
    ''' Prints as XF_OLyAmr.MyPrintReport does: Rep_Dataset from Sql, and Rep_Sub_Dataset from
    ''' SubSql unless it is "" (the subreport of Rep_GMA_kshF.rdlc), both with the same values;
    ''' then F_Printer shows Name_Report. On a failure the message shows and nothing prints.
    ''' </summary>
    Public Sub Print_NshaT(ByVal Name_Report As String, ByVal Sql As String, ByVal SubSql As String, ByVal ParamArray values() As Object)
        F_Printer.Close()
        ' Fill appends rows, so rows left from the previous report would otherwise print again.
        Rep_Dataset.Rows.Clear()
        Rep_Sub_Dataset.Rows.Clear()
        Try
            Fill_Table(Rep_Dataset, Sql, connString, values)
            If SubSql <> "" Then Fill_Table(Rep_Sub_Dataset, SubSql, connString, values)
            Report_V = Name_Report
            F_Printer.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Module
