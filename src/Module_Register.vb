Imports System.Data.OleDb

Module Module_Register
    ''' <summary>
    ''' A plain register: the rows of one table in a grid whose own cells add, edit and delete rows.
    ''' Lod_Register fills the grid; values bind to the ? marks of Sql in order.
    ''' </summary>
    Public Sub Lod_Register(ByVal grid As DataGridView, ByVal Sql As String, ByVal cn As String, ByVal ParamArray values() As Object)
        Try
            Dim tbl As New DataTable
            Fill_Table(tbl, Sql, cn, values)
            grid.DataSource = tbl
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the grid's added, edited and deleted rows back to the table, each found by its key
    ''' column. A new row writes only the cells typed into it, so an empty key is left to the
    ''' database, and the grid's empty new row writes nothing.
    ''' </summary>
    Public Sub Save_Register(ByVal grid As DataGridView, ByVal table As String, ByVal key As String, ByVal cn As OleDbConnection)
        grid.EndEdit()
        grid.BindingContext(grid.DataSource).EndCurrentEdit()
        Dim tbl As DataTable = CType(grid.DataSource, DataTable)
        Try
            If cn.State = ConnectionState.Closed Then
                cn.Open()
            End If
            For Each row As DataRow In tbl.Rows
                Dim com As New OleDbCommand("", cn)
                Dim names As New List(Of String)
                If row.RowState = DataRowState.Added Or row.RowState = DataRowState.Modified Then
                    For Each col As DataColumn In tbl.Columns
                        If row.RowState = DataRowState.Added And IsDBNull(row(col)) Then Continue For
                        names.Add("[" & col.ColumnName & "]")
                        com.Parameters.AddWithValue("?", row(col))
                    Next
                End If
                Select Case row.RowState
                    Case DataRowState.Added
                        If names.Count = 0 Then Continue For
                        com.CommandText = "INSERT INTO [" & table & "] (" & String.Join(", ", names) & ") VALUES (" & String.Join(", ", names.Select(Function(n) "?")) & ");"
                    Case DataRowState.Modified
                        com.CommandText = "UPDATE [" & table & "] SET " & String.Join(", ", names.Select(Function(n) n & "=?")) & " WHERE [" & key & "]=?;"
                        com.Parameters.AddWithValue("?", row(key, DataRowVersion.Original))
                    Case DataRowState.Deleted
                        com.CommandText = "DELETE FROM [" & table & "] WHERE [" & key & "]=?;"
                        com.Parameters.AddWithValue("?", row(key, DataRowVersion.Original))
                    Case Else
                        Continue For
                End Select
                com.ExecuteNonQuery()
            Next
            cn.Close()
            MessageBox.Show("تم حفظ البيانات بنجاح ", "تنبية ", MessageBoxButtons.OK)
        Catch ex As Exception
            cn.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the grid's current row and saves the register. The row goes through its DataRowView,
    ''' since Mono's Rows.Remove leaves the DataRow of a bound grid.
    ''' </summary>
    Public Sub Delete_Register(ByVal grid As DataGridView, ByVal table As String, ByVal key As String, ByVal cn As OleDbConnection)
        If grid.CurrentRow Is Nothing OrElse grid.CurrentRow.IsNewRow Then Exit Sub
        CType(grid.CurrentRow.DataBoundItem, DataRowView).Delete()
        Save_Register(grid, table, key, cn)
    End Sub

    ''' <summary>
    ''' The add button of a register whose grid has no new row (typed rows are lost there under
    ''' Mono): the values of the form's fields fill a new row after the key column, the first of the
    ''' grid's query, and the register is saved. An empty field adds nothing.
    ''' </summary>
    Public Sub Add_Register(ByVal grid As DataGridView, ByVal table As String, ByVal key As String, ByVal cn As OleDbConnection, ByVal ParamArray values() As Object)
        If values.Any(Function(v) v.ToString().Trim() = "") Then Exit Sub
        Dim tbl As DataTable = CType(grid.DataSource, DataTable)
        Dim row As DataRow = tbl.NewRow()
        For i = 0 To values.Length - 1
            row(i + 1) = values(i)
        Next
        tbl.Rows.Add(row)
        Save_Register(grid, table, key, cn)
    End Sub
End Module
