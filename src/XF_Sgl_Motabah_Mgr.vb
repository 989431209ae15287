Public Class XF_Sgl_Motabah_Mgr

End Class
