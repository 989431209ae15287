Public Class XF_Sgl_Ohad

End Class
