Public Class XF_GM_AddStudent_mg

End Class
