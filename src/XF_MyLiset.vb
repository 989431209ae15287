Public Class XF_MyLiset
    ''' <summary>
    ''' Loads the list chosen in ListBox_Liset (the order of MyLists): its rows into the grid, where
    ''' they are edited, and through Lod_MyLiset into dt_MyLiset, which ListBox1 shows by the
    ''' column N_colmun. ListBox1 holds copies of the items, so Lod_MyLiset filling dt_MyLiset
    ''' again keeps the item picked there.
    ''' </summary>
    Public Sub Lod_Liset()
        Dim i As Integer = ListBox_Liset.SelectedIndex
        If i < 0 Then Exit Sub
        Lod_Register(DataGridView1, Liset_Sql(i), connStringT)
        Try
            ' Only the filling is wanted here, not the text returned.
            Lod_MyLiset(Liset_Sql(i), MyLists(i, 1), ListBox1)
            ListBox1.Items.Clear()
            For Each row As DataRow In dt_MyLiset.Rows
                ListBox1.Items.Add(row(N_colmun) & "")
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub XF_MyLiset_VisibleChanged(sender As Object, e As EventArgs) Handles MyBase.VisibleChanged
        If Not Visible Then Exit Sub
        ' Each opening shows the lists as they are now. A lesson form has chosen the list already.
        If ListBox_Liset.SelectedIndex < 0 Then ListBox_Liset.SelectedIndex = 0 Else Lod_Liset()
    End Sub

    Private Sub ListBox_Liset_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox_Liset.SelectedIndexChanged
        Lod_Liset()
    End Sub

    Private Sub Button_Add_Click(sender As Object, e As EventArgs) Handles Button_Add.Click
        Add_Row(DataGridView1, Nothing)
    End Sub

    Private Sub Button_Save_Click(sender As Object, e As EventArgs) Handles Button_Save.Click
        Dim i As Integer = ListBox_Liset.SelectedIndex
        If i < 0 Then Exit Sub
        Save_Register(DataGridView1, MyLists(i, 0), MyLists(i, 2), connT)
        Lod_Liset()
    End Sub

    Private Sub Button_Delete_Click(sender As Object, e As EventArgs) Handles Button_Delete.Click
        Dim i As Integer = ListBox_Liset.SelectedIndex
        If i < 0 Then Exit Sub
        Delete_Register(DataGridView1, MyLists(i, 0), MyLists(i, 2), connT)
        Lod_Liset()
    End Sub
End Class
