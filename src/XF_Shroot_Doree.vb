''' <summary>
''' Keeps the condition list Tab_DOREE_SHROOT through connstring_Doree and connDoree. A condition is
''' typed into TxT_Shroot and added as a row. Grid edits are saved or deleted by Shroot_id, and the
''' grid reloads after each change.
''' </summary>
Public Class XF_Shroot_Doree

    Public Sub Lod_Shroot()
        Lod_Register(DataGridView1, "SELECT Shroot_id, Shroot FROM Tab_DOREE_SHROOT ORDER BY Shroot_id;", connstring_Doree)
    End Sub

    Private Sub XF_Shroot_Doree_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only the designer's columns show.
        DataGridView1.AutoGenerateColumns = False
        Lod_Shroot()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Save_Register(DataGridView1, "Tab_DOREE_SHROOT", "Shroot_id", connDoree)
        Lod_Shroot()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Delete_Register(DataGridView1, "Tab_DOREE_SHROOT", "Shroot_id", connDoree)
        Lod_Shroot()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Add_Register(DataGridView1, "Tab_DOREE_SHROOT", "Shroot_id", connDoree, TxT_Shroot.Text)
        Lod_Shroot()
        ' The box is cleared and focused so the next condition can be typed at once.
        TxT_Shroot.Clear()
        TxT_Shroot.Focus()
    End Sub
End Class
