Public Class XF_Sgl_GlAF

End Class
