Public Class XF_hom

End Class
