Public Class XF_Edad_Data

End Class
