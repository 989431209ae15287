Module Module_Sgl
    ''' <summary>
    ''' Adds a row to a register grid (one Lod_Register filled) and makes it the current row, where
    ''' its cells are then typed in. With a list grid, the row picked there is copied in instead:
    ''' into the register's current row while that row is still unsaved, otherwise into a new row. A
    ''' saved row is never overwritten this way. Pairs give a register column, then the list column
    ''' whose value it takes.
    ''' </summary>
    Public Sub Add_Row(ByVal grid As DataGridView, ByVal list As DataGridView, ByVal ParamArray pairs() As String)
        If list IsNot Nothing AndAlso list.CurrentRow Is Nothing Then Exit Sub
        grid.EndEdit()
        grid.BindingContext(grid.DataSource).EndCurrentEdit()
        Dim row As DataRow = Nothing
        If list IsNot Nothing AndAlso grid.CurrentRow IsNot Nothing Then
            row = CType(grid.CurrentRow.DataBoundItem, DataRowView).Row
        End If
        If row Is Nothing OrElse row.RowState <> DataRowState.Added Then
            row = CType(grid.DataSource, DataTable).Rows.Add()
        End If
        For i As Integer = 0 To pairs.Length - 2 Step 2
            row(pairs(i)) = list.CurrentRow.Cells(pairs(i + 1)).Value
        Next
        For Each r As DataGridViewRow In grid.Rows
            If CType(r.DataBoundItem, DataRowView).Row Is row Then
                grid.CurrentCell = r.Cells(0)
                Exit For
            End If
        Next
    End Sub
End Module
