Public Class XF_MONTKB_Add_mg

End Class
