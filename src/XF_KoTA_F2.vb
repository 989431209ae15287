Public Class XF_KoTA_F2

End Class
