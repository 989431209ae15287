Public Class XF_Shroot_Doree

End Class
