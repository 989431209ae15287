Public Class XF_Sgl_MoHbah_Mgr

End Class
