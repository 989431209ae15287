Public Class XF_DoRee

    Public Sub Lod_Doree()
        Lod_Register(DataGridView1, "SELECT Mobarah_id, Team_1, Team_2, aldor FROM Tab_DOREE ORDER BY Mobarah_id;", connstring_Doree)
    End Sub

    Private Sub XF_DoRee_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DataGridView1.AutoGenerateColumns = False
        Lod_Doree()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Mgloob_DoR_1 empties Tab_DOREE and builds every round from the teams of Tab_teams.
        Mgloob_DoR_1()
        Lod_Doree()
    End Sub
End Class
