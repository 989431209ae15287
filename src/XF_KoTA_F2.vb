''' <summary>
''' XF_KoTA_F1 for the second term: its rows are loaded and stamped with this term.
''' </summary>
Public Class XF_KoTA_F2
    Protected Overrides ReadOnly Property Fsl_Drase As String
        Get
            Return "الفصل الدراسي الثاني"
        End Get
    End Property
End Class
