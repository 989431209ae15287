Public Class XF_import_student_mg

End Class
