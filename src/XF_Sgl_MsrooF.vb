Public Class XF_Sgl_MsrooF

End Class
