Public Class XF_KshF_Mgr

End Class
