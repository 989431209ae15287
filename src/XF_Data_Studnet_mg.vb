Public Class XF_Data_Studnet_mg

End Class
