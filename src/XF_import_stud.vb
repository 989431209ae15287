Public Class XF_import_stud

End Class
