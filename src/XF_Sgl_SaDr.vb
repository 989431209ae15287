Public Class XF_Sgl_SaDr

End Class
