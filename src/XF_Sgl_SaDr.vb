''' <summary>
''' Keeps the outgoing register Tab_sgl_SDR in a grid. Rows are added blank, then saved or deleted
''' by ktab_id, and the grid reloads after each change.
''' </summary>
Public Class XF_Sgl_SaDr
    Sub Lod_SaDr()
        ' Rows sort by mslsl, and ktab_id orders rows that share a mslsl.
        Lod_Register(DataGridView1, "SELECT * FROM Tab_sgl_SDR ORDER BY mslsl, ktab_id;", connString)
    End Sub

    Private Sub XF_Sgl_SaDr_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The grid keeps its own Arabic columns, each bound to a field by DataPropertyName.
        DataGridView1.AutoGenerateColumns = False
        Lod_SaDr()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Add_Row(DataGridView1, Nothing)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Save_Register(DataGridView1, "Tab_sgl_SDR", "ktab_id", conn)
        Lod_SaDr()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Delete_Register(DataGridView1, "Tab_sgl_SDR", "ktab_id", conn)
        Lod_SaDr()
    End Sub
End Class
