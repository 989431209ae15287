Public Class XF_Sgl_WaRd

End Class
