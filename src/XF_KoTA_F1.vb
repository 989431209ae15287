Public Class XF_KoTA_F1
    ''' <summary>
    ''' The term whose Tab_KOTAH rows this plain register holds, as the Twzi forms write it.
    ''' XF_KoTA_F2 is this form for the second term.
    ''' </summary>
    Protected Overridable ReadOnly Property Fsl_Drase As String
        Get
            Return "الفصل الدراسي الأول"
        End Get
    End Property

    Public Sub Lod_KoTA()
        Lod_Register(DataGridView1, "SELECT * FROM Tab_KOTAH WHERE (((fsl_drase)=?)) ORDER BY kotah_id;", connString, Fsl_Drase)
    End Sub

    ''' <summary>
    ''' Each row typed into the grid gets this form's term before Save_Register writes it. A row
    ''' added through إضافة and left empty stays empty, so Save_Register writes nothing for it.
    ''' </summary>
    Public Sub Save_KoTA()
        DataGridView1.EndEdit()
        DataGridView1.BindingContext(DataGridView1.DataSource).EndCurrentEdit()
        For Each row As DataRow In CType(DataGridView1.DataSource, DataTable).Rows
            If row.RowState = DataRowState.Added AndAlso row.ItemArray.Any(Function(v) Not IsDBNull(v)) Then row("fsl_drase") = Fsl_Drase
        Next
        Save_Register(DataGridView1, "Tab_KOTAH", "kotah_id", conn)
        Lod_KoTA()
    End Sub

    Private Sub XF_KoTA_F1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only the designer's columns show; kotah_id and fsl_drase stay in the table unseen.
        DataGridView1.AutoGenerateColumns = False
        Lod_KoTA()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Add_Row(DataGridView1, Nothing)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Save_KoTA()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Delete_Register(DataGridView1, "Tab_KOTAH", "kotah_id", conn)
        Lod_KoTA()
    End Sub
End Class
