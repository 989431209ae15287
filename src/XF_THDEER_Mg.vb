''' <summary>
''' Lists the units and loads the THDEER_mgr plans into the grid when the form opens; picking a unit
''' narrows the skills list, and double-clicking a skill copies the unit and skill into the plan
''' being written. Clicking a grid row hands it and Panel1 to THD_Show. The Add and Edit buttons
''' share one handler, which tells THD_Save which button was used.
''' </summary>
Public Class XF_THDEER_Mg
    ' Stage 4: the lesson plans of THDEER_mgr, by subject (MAdah); units and skills from
    ' T_mmhrat_mg, which has no grade.

    Private Sub XF_THDEER_Mg_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        THD_List(ListBox_Whdah, "SELECT DISTINCT Al_WHdah FROM T_mmhrat_mg WHERE Al_WHdah<>'';")
        THD_Lod(DataGridView1, "THDEER_mgr")
    End Sub

    Private Sub ListBox_Whdah_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox_Whdah.SelectedIndexChanged
        THD_List(ListBox_Mharh, "SELECT MHaRah FROM T_mmhrat_mg WHERE Al_WHdah=? ORDER BY MHaRah;", ListBox_Whdah.Text)
    End Sub

    Private Sub ListBox_Mharh_DoubleClick(sender As Object, e As EventArgs) Handles ListBox_Mharh.DoubleClick
        Text_Whdah.Text = ListBox_Whdah.Text
        Text_Mharh.Text = ListBox_Mharh.Text
    End Sub

    ''' <summary>
    ''' Substring(3) drops the "Btn" prefix, so Btn_LLoc_Th resolves to Text_LLoc_Th; the box is
    ''' looked up among Panel1's own controls, so it must sit directly in Panel1.
    ''' </summary>
    Private Sub Liset_Click(sender As Object, e As EventArgs) Handles Btn_Hdf_mh.Click, Btn_Hdf_bd.Click, Btn_Hdf_marf.Click, Btn_LLoc_Th.Click, Btn_Tndeem_th.Click, Btn_Tools_th.Click, Btn_Ehmaa_th.Click, Btn_Esloob_th.Click
        ' Btn_X appends to Text_X from the list its Tag numbers.
        THD_Liset(Panel1.Controls("Text" & sender.Name.Substring(3)), CInt(sender.Tag))
    End Sub

    Private Sub DataGridView1_Click(sender As Object, e As EventArgs) Handles DataGridView1.Click
        THD_Show(DataGridView1, Panel1)
    End Sub

    ''' <summary>
    ''' sender Is Button_Add is True for Add and False for Edit, and that flag is the only
    ''' difference between the two saves.
    ''' </summary>
    Private Sub Button_Add_Click(sender As Object, e As EventArgs) Handles Button_Add.Click, Button_Edit.Click
        THD_Save(DataGridView1, Panel1, "THDEER_mgr", sender Is Button_Add)
    End Sub

    Private Sub Button_Delete_Click(sender As Object, e As EventArgs) Handles Button_Delete.Click
        THD_Delete(DataGridView1, "THDEER_mgr")
    End Sub
End Class
