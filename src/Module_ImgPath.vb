Module Module_ImgPath
    ''' <summary>
    ''' XF_AddReportToProg and XF_mshrkh_krgi keep their photos as file paths in their Imge columns.
    ''' Put_ImgPath writes a picked path into the grid's current cell when that is an image cell of
    ''' a row (not the empty new row); otherwise it asks for one. The form's save stores it.
    ''' </summary>
    Public Sub Put_ImgPath(ByVal grid As DataGridView, ByVal path As String)
        Dim cell As DataGridViewCell = grid.CurrentCell
        If cell Is Nothing OrElse cell.OwningRow.IsNewRow OrElse Not cell.OwningColumn.DataPropertyName.StartsWith("Imge") Then
            MessageBox.Show("حدد خانة الصورة في السجل أولاً", "تنبية ", MessageBoxButtons.OK)
            Exit Sub
        End If
        cell.Value = path
    End Sub

    ''' <summary>Arabic column titles for a register loaded by Lod_Register; its key (first column) is left to the database.</summary>
    Public Sub Set_Heads(ByVal grid As DataGridView, ByVal ParamArray heads() As String)
        For i As Integer = 0 To Math.Min(grid.Columns.Count, heads.Length) - 1
            grid.Columns(i).HeaderText = heads(i)
        Next
        If grid.Columns.Count > 0 Then grid.Columns(0).ReadOnly = True
    End Sub
End Module
