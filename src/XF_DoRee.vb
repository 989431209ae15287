Public Class XF_DoRee

End Class
