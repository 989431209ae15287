Public Class XF_Sgl_HalatMrdi

End Class
