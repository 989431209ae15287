Public Class XF_Sgl_HalatMrdi_Mgr

End Class
