Public Class XF_GM_Print

End Class
