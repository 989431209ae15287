Public Class XF_MONTKB_Add_mg
    ' XF_MONTKB_Add on st_student_Mgr, which has no nationality or birth date, so JNSYH and
    ' Birth_1 stay empty.
    Protected Overrides ReadOnly Property St_Table As String
        Get
            Return "st_student_Mgr"
        End Get
    End Property

    Protected Overrides ReadOnly Property St_Columns As String
        Get
            Return "'' AS Gnc, '' AS student_Date"
        End Get
    End Property
End Class
