''' <summary>
''' Runs the inherited student-adding form on st_student_Mgr by overriding St_Table.
''' </summary>
Public Class XF_GM_AddStudent_mg
    Protected Overrides ReadOnly Property St_Table As String
        Get
            Return "st_student_Mgr"
        End Get
    End Property
End Class
