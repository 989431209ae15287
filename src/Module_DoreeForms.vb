Module Module_DoreeForms
    ''' <summary>
    ''' The add button of the league registers (their grids have no new row, which loses typed rows
    ''' under Mono): the values of the form's fields fill a new row after the key column, the first
    ''' of the grid's query, and the register is saved. An empty field adds nothing.
    ''' </summary>
    Public Sub Add_Register(ByVal grid As DataGridView, ByVal table As String, ByVal key As String, ByVal ParamArray values() As Object)
        If values.Any(Function(v) v.ToString().Trim() = "") Then Exit Sub
        Dim tbl As DataTable = CType(grid.DataSource, DataTable)
        Dim row As DataRow = tbl.NewRow()
        For i = 0 To values.Length - 1
            row(i + 1) = values(i)
        Next
        tbl.Rows.Add(row)
        Save_Register(grid, table, key, connDoree)
    End Sub
End Module
