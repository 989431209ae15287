Public Class XF_Twzia_Word

End Class
