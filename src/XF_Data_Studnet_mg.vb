Public Class XF_Data_Studnet_mg
    Sub Lod_Student()
        Lod_Register(DataGridView1, "SELECT student_id, student_Name, SAF, fsl FROM st_student_Mgr ORDER BY SAF, fsl, student_Name;", connString)
    End Sub

    Private Sub XF_Data_Studnet_mg_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The grid keeps its Arabic columns, bound by DataPropertyName.
        DataGridView1.AutoGenerateColumns = False
        Lod_Student()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Save_Register(DataGridView1, "st_student_Mgr", "student_id", conn)
        Lod_Student()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Delete_Register(DataGridView1, "st_student_Mgr", "student_id", conn)
        Lod_Student()
    End Sub
End Class
