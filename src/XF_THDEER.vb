Public Class XF_THDEER

End Class
