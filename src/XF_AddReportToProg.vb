Public Class XF_AddReportToProg

End Class
