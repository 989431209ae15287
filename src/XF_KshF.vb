Public Class XF_KshF
    ''' <summary>The student table the lists read. XF_KshF_Mgr is this form on st_student_Mgr.</summary>
    Protected Overridable ReadOnly Property St_Table As String
        Get
            Return "st_student"
        End Get
    End Property

    Public Sub Lod_SAF()
        Lod_List(ListBox1, "SELECT DISTINCT SAF FROM " & St_Table & " ORDER BY SAF;", "SAF", "SAF")
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The grade's classes go to the report, their students to its subreport, which shows
        ' those of one class each time.
        Print_NshaT("Rep_GMA_kshF.rdlc", "SELECT DISTINCT SAF, fsl FROM " & St_Table & " WHERE (((SAF)=?)) ORDER BY fsl;",
                    "SELECT student_id, student_Name, SAF, fsl FROM " & St_Table & " WHERE (((SAF)=?)) ORDER BY fsl, student_Name;", ListBox1.Text)
    End Sub

    Private Sub XF_KshF_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Lod_SAF()
    End Sub
End Class
