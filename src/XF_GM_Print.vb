Public Class XF_GM_Print
    Public Sub Lod_LIGAN()
        Lod_List(ListBox1, "SELECT DISTINCT name_LgNh FROM Tab_LIGAN;", "name_LgNh", "name_LgNh")
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The group's record: its members, each with the photo saved through XF_GM_photStudent.
        Print_NshaT("Rep_GM_Print.rdlc", "SELECT * FROM Tab_LIGAN WHERE (((name_LgNh)=?)) ORDER BY name_stud;", "", ListBox1.Text)
    End Sub

    Private Sub XF_GM_Print_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Lod_LIGAN()
    End Sub
End Class
