Public Class XF_Twzi_MnHg_Mgrr

End Class
