Public Class XDoree_group

End Class
