''' <summary>
''' Keeps the expense register Tab_sgl_Msroof in DataGridView1, while DataGridView2 lists the
''' expense items from Tab_sgl_Banwd_Msroof. Rows are added blank or from the picked item. They are
''' saved and deleted by Msroof_id, and each save or delete reloads the grid.
''' </summary>
Public Class XF_Sgl_MsrooF
    Sub Lod_MsrooF()
        Lod_Register(DataGridView1, "SELECT * FROM Tab_sgl_Msroof ORDER BY Msroof_id;", connString)
    End Sub

    Private Sub XF_Sgl_MsrooF_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The grid keeps its own Arabic columns, each bound to a field by DataPropertyName.
        DataGridView1.AutoGenerateColumns = False
        Lod_Register(DataGridView2, "SELECT bnd AS [بند الصرف] FROM Tab_sgl_Banwd_Msroof ORDER BY bnd;", connString)
        Lod_MsrooF()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Add_Row(DataGridView1, Nothing)
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' The new row's Band_Sarf field is paired with the picked item's بند الصرف column, the
        ' alias set in the load query.
        Add_Row(DataGridView1, DataGridView2, "Band_Sarf", "بند الصرف")
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Reloading afterwards shows the table as it is stored.
        Save_Register(DataGridView1, "Tab_sgl_Msroof", "Msroof_id", conn)
        Lod_MsrooF()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Delete_Register(DataGridView1, "Tab_sgl_Msroof", "Msroof_id", conn)
        Lod_MsrooF()
    End Sub
End Class
