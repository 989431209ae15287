Public Class XF_KshF

End Class
