Public Class XF_TNdeM

End Class
