Public Class XF_Sgl_Motabah

End Class
