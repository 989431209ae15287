''' <summary>
''' Keeps the custody register Tab_sgl_ohad in DataGridView1, while DataGridView2 lists the item
''' kinds from Tab_sgl_asnaf_ohad. Rows are added blank or from the picked kind. They are saved and
''' deleted by ohad_id, and each save or delete reloads the grid.
''' </summary>
Public Class XF_Sgl_Ohad
    Sub Lod_Ohad()
        Lod_Register(DataGridView1, "SELECT * FROM Tab_sgl_ohad ORDER BY ohad_id;", connString)
    End Sub

    Private Sub XF_Sgl_Ohad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The grid keeps its own Arabic columns, each bound to a field by DataPropertyName.
        DataGridView1.AutoGenerateColumns = False
        Lod_Register(DataGridView2, "SELECT alsnf AS [الصنف] FROM Tab_sgl_asnaf_ohad ORDER BY alsnf;", connString)
        Lod_Ohad()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Add_Row(DataGridView1, Nothing)
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' The new row's alsnf field is paired with the picked kind's الصنف column, the alias set
        ' in the load query.
        Add_Row(DataGridView1, DataGridView2, "alsnf", "الصنف")
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Save_Register(DataGridView1, "Tab_sgl_ohad", "ohad_id", conn)
        Lod_Ohad()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Delete_Register(DataGridView1, "Tab_sgl_ohad", "ohad_id", conn)
        Lod_Ohad()
    End Sub
End Class
