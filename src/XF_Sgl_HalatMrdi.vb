Public Class XF_Sgl_HalatMrdi
    ''' <summary>
    ''' The student table the student is picked from. XF_Sgl_HalatMrdi_Mgr, this form for stage 4,
    ''' reads st_student_Mgr.
    ''' </summary>
    Protected Overridable ReadOnly Property St_Table As String
        Get
            Return "st_student"
        End Get
    End Property

    Sub Lod_HalatMrdi()
        Lod_Register(DataGridView1, "SELECT * FROM Tab_Halat_Mrdi ORDER BY Halah_id;", connString)
    End Sub

    Private Sub XF_Sgl_HalatMrdi_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The grid keeps its own Arabic columns, each bound to a field by DataPropertyName.
        DataGridView1.AutoGenerateColumns = False
        ' The table name is the form's own, never typed by the user.
        Lod_Register(DataGridView2, "SELECT student_Name AS [الاسم], SAF AS [الصف], fsl AS [الفصل] FROM " & St_Table & " ORDER BY SAF, fsl, student_Name;", connString)
        Lod_HalatMrdi()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Add_Row(DataGridView1, Nothing)
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Add_Row(DataGridView1, DataGridView2, "Nm_student", "الاسم", "SAF", "الصف", "FSL", "الفصل")
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Save_Register(DataGridView1, "Tab_Halat_Mrdi", "Halah_id", conn)
        Lod_HalatMrdi()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Delete_Register(DataGridView1, "Tab_Halat_Mrdi", "Halah_id", conn)
        Lod_HalatMrdi()
    End Sub
End Class
