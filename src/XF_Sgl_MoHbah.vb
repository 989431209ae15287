Public Class XF_Sgl_MoHbah

End Class
