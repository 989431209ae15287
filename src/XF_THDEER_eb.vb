Public Class XF_THDEER_eb
    ' Stage 1: XF_THDEER on the curriculum of Manhag_eb.
    Protected Overrides ReadOnly Property Mrhalah As String
        Get
            Return "ابتدائي"
        End Get
    End Property

    Protected Overrides ReadOnly Property Manhag As String
        Get
            Return "Manhag_eb"
        End Get
    End Property
End Class
