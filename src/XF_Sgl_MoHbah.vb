Public Class XF_Sgl_MoHbah
    ''' <summary>
    ''' The student table the student is picked from. XF_Sgl_MoHbah_Mgr, this form for stage 4, reads
    ''' st_student_Mgr.
    ''' </summary>
    Protected Overridable ReadOnly Property St_Table As String
        Get
            Return "st_student"
        End Get
    End Property

    Sub Lod_MoHbah()
        Lod_Register(DataGridView1, "SELECT * FROM [ج_موهبة] ORDER BY [رقم];", connString)
    End Sub

    Sub Lod_Mgal()
        Lod_Register(DataGridView3, "SELECT noaNshT AS [مجال الموهبة] FROM Teams_NshaT_Nooa ORDER BY noaNshT;", connString)
    End Sub

    Private Sub XF_Sgl_MoHbah_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The grid keeps its own Arabic columns, each bound to a field by DataPropertyName.
        DataGridView1.AutoGenerateColumns = False
        ' The table name is the form's own, never typed by the user.
        Lod_Register(DataGridView2, "SELECT student_id AS [رقم الطالب], student_Name AS [الاسم], SAF AS [الصف], fsl AS [الفصل] FROM " & St_Table & " ORDER BY SAF, fsl, student_Name;", connString)
        Lod_Mgal()
        Lod_MoHbah()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Add_Row(DataGridView1, Nothing)
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Add_Row(DataGridView1, DataGridView2, "سجل_الطالب", "رقم الطالب", "الصف", "الصف", "الفصل", "الفصل")
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Add_Row(DataGridView1, DataGridView3, "مجال_الموهبة", "مجال الموهبة")
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        XF_Sgl_MoHbah_Add_mgal.ShowDialog()
        ' The fields added or deleted there show here at once.
        Lod_Mgal()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Save_Register(DataGridView1, "ج_موهبة", "رقم", conn)
        Lod_MoHbah()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Delete_Register(DataGridView1, "ج_موهبة", "رقم", conn)
        Lod_MoHbah()
    End Sub
End Class
