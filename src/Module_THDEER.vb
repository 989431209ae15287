Imports System.Data.OleDb

Module Module_THDEER
    ''' <summary>
    ''' The lists lesson preparation picks from, in the order of XF_MyLiset.ListBox_Liset: the
    ''' table, the column its items show, and its key.
    ''' </summary>
    Public MyLists(,) As String = {{"TH_Tools", "Tools_Name", "Tools_id"}, {"TH_EHma", "EHma_Name", "EHma_id"},
        {"TH_TNdem", "TNdem_Name", "TNdem_id"}, {"TH_SLoob", "SLoob", "SLoob_id"}, {"TH_HDF", "HDF", "HDF_id"},
        {"Tab_Local", "Local_N", "Loc_id"}}

    Public Function Liset_Sql(ByVal i As Integer) As String
        Return "SELECT * FROM " & MyLists(i, 0) & " ORDER BY " & MyLists(i, 2) & ";"
    End Function

    ''' <summary>
    ''' Opens XF_MyLiset on list i. When its item is picked (its OK button), Lod_MyLiset returns
    ''' the field's text with the item appended; closing the window otherwise leaves the field.
    ''' </summary>
    Public Sub THD_Liset(ByVal tt As TextBox, ByVal i As Integer)
        Try
            XF_MyLiset.ListBox_Liset.SelectedIndex = i
            If XF_MyLiset.ShowDialog() = DialogResult.OK Then
                tt.Text = Lod_MyLiset(Liset_Sql(i), MyLists(i, 1), tt).Trim()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills a picking list from THD.mdb; values bind to the ? marks of Sql in order. The list
    ''' shows the last column of the query and its SelectedValue is the first.
    ''' </summary>
    Public Sub THD_List(ByVal lb As ListControl, ByVal Sql As String, ByVal ParamArray values() As Object)
        Try
            Dim dtH As New DataTable
            Fill_Table(dtH, Sql, connStringT, values)
            ' The members are set first, so the first SelectedIndexChanged already reads the text.
            lb.DisplayMember = dtH.Columns(dtH.Columns.Count - 1).ColumnName
            lb.ValueMember = dtH.Columns(0).ColumnName
            lb.DataSource = dtH
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ' The lesson forms (THDEER, THDEER_mgr): the register's fields are the controls of the
    ' fields panel whose Tag names a column; the list buttons there carry a list number instead.

    Public Sub THD_Lod(ByVal grid As DataGridView, ByVal table As String)
        Lod_Register(grid, "SELECT * FROM " & table & " ORDER BY TH_id;", connStringT)
    End Sub

    ''' <summary>The fields take the values of the grid's current row.</summary>
    Public Sub THD_Show(ByVal grid As DataGridView, ByVal fields As Control)
        If grid.CurrentRow Is Nothing Then Exit Sub
        Dim row As DataRow = CType(grid.CurrentRow.DataBoundItem, DataRowView).Row
        For Each c As Control In fields.Controls
            If c.Tag IsNot Nothing And Not TypeOf c Is Button Then c.Text = row(c.Tag.ToString) & ""
        Next
    End Sub

    ''' <summary>
    ''' Writes the fields into a new row (add) or into the grid's current row, saves and reloads.
    ''' </summary>
    Public Sub THD_Save(ByVal grid As DataGridView, ByVal fields As Control, ByVal table As String, ByVal add As Boolean)
        If Not add And grid.CurrentRow Is Nothing Then Exit Sub
        Dim tbl As DataTable = CType(grid.DataSource, DataTable)
        Dim row As DataRow = If(add, tbl.NewRow(), CType(grid.CurrentRow.DataBoundItem, DataRowView).Row)
        For Each c As Control In fields.Controls
            If c.Tag IsNot Nothing And Not TypeOf c Is Button Then row(c.Tag.ToString) = c.Text
        Next
        If add Then tbl.Rows.Add(row)
        Save_Register(grid, table, "TH_id", connT)
        THD_Lod(grid, table)
    End Sub

    Public Sub THD_Delete(ByVal grid As DataGridView, ByVal table As String)
        Delete_Register(grid, table, "TH_id", connT)
        THD_Lod(grid, table)
    End Sub
End Module
