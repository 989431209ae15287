Public Class XDoree_group

    Public Sub Lod_Teams_Group()
        Lod_Register(DataGridView1, "SELECT Team_id, name_teams, group_team FROM Tab_teams_group ORDER BY group_team, Team_id;", connstring_Doree)
    End Sub

    Public Sub Lod_Doree_Group()
        Lod_Register(DataGridView2, "SELECT Mobarah_id, Team_1, Team_2, aldor, group_team FROM Tab_DOREE_Group ORDER BY Mobarah_id;", connstring_Doree)
    End Sub

    ''' <summary>
    ''' A stage whose input matches are odd in number is built by the _one sub; a single match is
    ''' the final, which the plain sub leaves as it is.
    ''' </summary>
    Function Odd_Stage(ByVal sql As String) As Boolean
        Dim n As Integer = Count_Table(sql)
        Return n > 1 And n Mod 2 = 1
    End Function

    ''' <summary>
    ''' Builds Tab_DOREE_Group in the order ModuleDoreeGroup's header gives: the two rounds of each
    ''' group, then the cross-group stages 99, 100 and 101. The _one sub of stage 100 pairs its odd
    ''' match with the winner of the match it has just made, which is the final, so stage 101
    ''' follows only the even stage 100.
    ''' </summary>
    Public Sub Build_Doree_Group()
        Try
            Delet_Tab_Doree_group()
            group_sub()
            For Each row As DataRow In Groups.Rows
                group_doree(row(0))
                Mgloob_DoR_2_group(row(0))
            Next
            If Odd_Stage("SELECT Mobarah_id FROM Tab_DOREE_Group WHERE doree_type2=99;") Then Mgloob_DoR_3_group_one() Else Mgloob_DoR_3_group()
            If Odd_Stage("SELECT Mobarah_id FROM Tab_DOREE_Group WHERE doree_type2=100;") Then
                Mgloob_DoR_100_group_one()
            Else
                Mgloob_DoR_100_group()
                Mgloob_DoR_101_group()
            End If
            MessageBox.Show("تم عمل الدوري بنجاح ", "تنبية ", MessageBoxButtons.OK)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Lod_Doree_Group()
    End Sub

    Private Sub XDoree_group_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DataGridView1.AutoGenerateColumns = False
        DataGridView2.AutoGenerateColumns = False
        Lod_Teams_Group()
        Lod_Doree_Group()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Save_Register(DataGridView1, "Tab_teams_group", "Team_id", connDoree)
        Lod_Teams_Group()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Delete_Register(DataGridView1, "Tab_teams_group", "Team_id", connDoree)
        Lod_Teams_Group()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Add_Register(DataGridView1, "Tab_teams_group", "Team_id", connDoree, TxT_Name.Text, Num_Group.Value)
        Lod_Teams_Group()
        TxT_Name.Clear()
        TxT_Name.Focus()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Build_Doree_Group()
    End Sub
End Class
