Public Class XF_Doree_Teams

    Public Sub Lod_Teams()
        Lod_Register(DataGridView1, "SELECT Team_id, name_teams FROM Tab_teams ORDER BY Team_id;", connstring_Doree)
    End Sub

    Private Sub XF_Doree_Teams_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DataGridView1.AutoGenerateColumns = False
        Lod_Teams()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Save_Register(DataGridView1, "Tab_teams", "Team_id", connDoree)
        Lod_Teams()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Delete_Register(DataGridView1, "Tab_teams", "Team_id", connDoree)
        Lod_Teams()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Add_Register(DataGridView1, "Tab_teams", "Team_id", connDoree, TxT_Name.Text)
        Lod_Teams()
        TxT_Name.Clear()
        TxT_Name.Focus()
    End Sub
End Class
