Public Class XF_MONTKB_Print

End Class
