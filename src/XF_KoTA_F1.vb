Public Class XF_KoTA_F1

End Class
