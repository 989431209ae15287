''' <summary>
''' Lists the team names from Tab_MONTGB and prints the picked team's players, sorted by name,
''' through Rep_MONTKB_Sgl.
''' </summary>
Public Class XF_MONTKB_Print
    Private Sub XF_MONTKB_Print_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Lod_List(ListBox1, "SELECT DISTINCT name_montkb FROM Tab_MONTGB;", "name_montkb", "name_montkb")
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Print_NshaT("Rep_MONTKB_Sgl.rdlc", "SELECT * FROM Tab_MONTGB WHERE (((name_montkb)=?)) ORDER BY name_stud;", "", ListBox1.Text)
    End Sub
End Class
