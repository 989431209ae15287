Public Class XF_GM_AddStudent

End Class
