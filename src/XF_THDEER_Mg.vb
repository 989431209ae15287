Public Class XF_THDEER_Mg

End Class
