Public Class XF_MONTKB_Add

End Class
