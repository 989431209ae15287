Public Class XF_GM_photStudent

End Class
