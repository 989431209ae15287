''' <summary>
''' Keeps lesson plans in THDEER. On load, the grades for Mrhalah are filled and the plans grid is
''' loaded. A grade fills its units from Manhag, a unit fills its skills, and double-clicking a
''' skill copies all three into the text boxes. List buttons append entries to the matching text
''' boxes. Clicking the grid shows a plan in Panel1, and Add and Edit share one save handler.
''' </summary>
Public Class XF_THDEER
    ' Stage 2: the lesson plans of THDEER; grades, units and skills from Manhag_motawst.
    ' XF_THDEER_eb is this form for stage 1, on Manhag_eb.
    Protected Overridable ReadOnly Property Mrhalah As String
        Get
            Return "متوسط"
        End Get
    End Property

    Protected Overridable ReadOnly Property Manhag As String
        Get
            Return "Manhag_motawst"
        End Get
    End Property

    Private Sub XF_THDEER_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only grades whose Mrhalah matches are listed, sorted by MsLsL.
        THD_List(ListBox_SAF, "SELECT alsaf FROM Tab_SAF WHERE Mrhalah=? ORDER BY MsLsL;", Mrhalah)
        THD_Lod(DataGridView1, "THDEER")
    End Sub

    Private Sub ListBox_SAF_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox_SAF.SelectedIndexChanged
        ' alWHDAH<>'' drops blank units. DISTINCT gives each unit once, since a unit can have
        ' several skill rows.
        THD_List(ListBox_Whdah, "SELECT DISTINCT alWHDAH FROM " & Manhag & " WHERE alSAF=? AND alWHDAH<>'';", ListBox_SAF.Text)
    End Sub

    Private Sub ListBox_Whdah_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox_Whdah.SelectedIndexChanged
        ' The placeholders take the grade and then the unit, in that order.
        THD_List(ListBox_Mharh, "SELECT alMharh FROM " & Manhag & " WHERE alSAF=? AND alWHDAH=? ORDER BY alMharh;", ListBox_SAF.Text, ListBox_Whdah.Text)
    End Sub

    Private Sub ListBox_Mharh_DoubleClick(sender As Object, e As EventArgs) Handles ListBox_Mharh.DoubleClick
        Text_SAF.Text = ListBox_SAF.Text
        Text_Whdah.Text = ListBox_Whdah.Text
        Text_Mharh.Text = ListBox_Mharh.Text
    End Sub

    ''' <summary>
    ''' For example, "Btn_Hdf_mh".Substring(3) gives "_Hdf_mh", which finds Text_Hdf_mh. The text
    ''' box must be directly in Panel1.Controls, and Tag must convert to an integer.
    ''' </summary>
    Private Sub Liset_Click(sender As Object, e As EventArgs) Handles Btn_Hdf_mh.Click, Btn_Hdf_bd.Click, Btn_Hdf_marf.Click, Btn_LLoc_Th.Click, Btn_Tndeem_th.Click, Btn_Tools_th.Click, Btn_Ehmaa_th.Click, Btn_Esloob_th.Click
        ' Btn_X appends to Text_X from the list its Tag numbers.
        THD_Liset(Panel1.Controls("Text" & sender.Name.Substring(3)), CInt(sender.Tag))
    End Sub

    Private Sub DataGridView1_Click(sender As Object, e As EventArgs) Handles DataGridView1.Click
        THD_Show(DataGridView1, Panel1)
    End Sub

    Private Sub Button_Add_Click(sender As Object, e As EventArgs) Handles Button_Add.Click, Button_Edit.Click
        ' sender Is Button_Add is True for Add and False for Edit, which tells THD_Save which case
        ' it is handling.
        THD_Save(DataGridView1, Panel1, "THDEER", sender Is Button_Add)
    End Sub

    Private Sub Button_Delete_Click(sender As Object, e As EventArgs) Handles Button_Delete.Click
        THD_Delete(DataGridView1, "THDEER")
    End Sub
End Class
