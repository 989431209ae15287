Public Class XF_Data_Studnet_mg
    Sub Lod_Student()
        Lod_Register(DataGridView1, "SELECT student_id, student_Name, SAF, fsl FROM st_student_Mgr ORDER BY SAF, fsl, student_Name;", connString)
    End Sub

    Private Sub XF_Data_Studnet_mg_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The grid keeps its Arabic columns, bound by DataPropertyName.
        DataGridView1.AutoGenerateColumns = False
        Lod_Student()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Add_Row(DataGridView1, Nothing)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' As in XF_Data_Studnet, a new student whose id is stored already is not written.
        DataGridView1.EndEdit()
        DataGridView1.BindingContext(DataGridView1.DataSource).EndCurrentEdit()
        For Each row As DataRow In CType(DataGridView1.DataSource, DataTable).Select("", "", DataViewRowState.Added)
            If Found("SELECT student_id FROM st_student_Mgr WHERE (((student_id)=?));", row("student_id") & "") Then
                MessageBox.Show("عفوا هذا الطالب موجود مسبقا يمكنك تحديث بياناته فقط  ", "تنبية ", MessageBoxButtons.OK)
                row.Delete()
            End If
        Next
        Save_Register(DataGridView1, "st_student_Mgr", "student_id", conn)
        Lod_Student()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Delete_Register(DataGridView1, "st_student_Mgr", "student_id", conn)
        Lod_Student()
    End Sub
End Class
