Public Class XF_MyLiset

End Class
