Public Class XF_Doree_Teams

End Class
