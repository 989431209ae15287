Public Class XF_Bakup

End Class
