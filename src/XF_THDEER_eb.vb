Public Class XF_THDEER_eb

End Class
