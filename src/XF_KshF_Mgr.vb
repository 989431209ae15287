''' <summary>
''' XF_KshF reading st_student_Mgr, so its grade list and report use that table.
''' </summary>
Public Class XF_KshF_Mgr
    Protected Overrides ReadOnly Property St_Table As String
        Get
            Return "st_student_Mgr"
        End Get
    End Property
End Class
