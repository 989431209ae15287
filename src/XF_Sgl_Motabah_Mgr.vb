Public Class XF_Sgl_Motabah_Mgr
    ' XF_Sgl_Motabah for stage 4 (MRhalh = 4), whose students are in st_student_Mgr.
    Protected Overrides ReadOnly Property St_Table As String
        Get
            Return "st_student_Mgr"
        End Get
    End Property
End Class
