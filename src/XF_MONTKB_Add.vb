''' <summary>
''' Assigns students to teams in Tab_MONTGB. On load, the team and part boxes and the grade list are
''' filled. Picking a grade fills the classes, and picking a class fills the students. Typing or
''' picking a team shows its members. Button1 adds the selected students under the team and part,
''' and Button2 removes the selected members. After either, the name lists and the members are
''' reloaded. St_Table and St_Columns let a subclass read another student table.
''' </summary>
Public Class XF_MONTKB_Add
    ' XF_MONTKB_Add_mg is this form on st_student_Mgr; both work through Module_MONTKB.
    Protected Overridable ReadOnly Property St_Table As String
        Get
            Return "st_student"
        End Get
    End Property

    ''' <summary>
    ''' The extra columns the student query selects after SAF. An override can return constant
    ''' aliases here so the query keeps the same column names.
    ''' </summary>
    Protected Overridable ReadOnly Property St_Columns As String
        Get
            Return "Gnc, student_Date"
        End Get
    End Property

    Public Sub Lod_Students()
        ' The first ? takes the grade box text and the second takes the class box text. St_Table
        ' and St_Columns are joined into the SQL text, so they must be valid SQL fragments.
        Lod_List(ListBox1, "SELECT student_id, student_Name, SAF, " & St_Columns & " FROM " & St_Table & " WHERE (((SAF)=?) AND ((fsl)=?)) ORDER BY student_Name;", "student_Name", "student_id", ComboSAF.Text, ComboFsl.Text)
    End Sub

    Public Sub Lod_Team()
        Lod_List(ListBox2, "SELECT id_Montgb, name_stud FROM Tab_MONTGB WHERE (((name_montkb)=?)) ORDER BY name_stud;", "name_stud", "id_Montgb", ComboMontkb.Text)
    End Sub

    ''' <summary>Reloads the team and part names, keeping what is typed or picked in the boxes.</summary>
    Public Sub Lod_Montkb()
        ' Rebinding the combo boxes can replace their text, so the typed team and part are saved
        ' first and put back after.
        Dim team As String = ComboMontkb.Text
        Dim part As String = ComboPart.Text
        Lod_List(ComboMontkb, "SELECT DISTINCT name_montkb FROM Tab_MONTGB;", "name_montkb", "name_montkb")
        Lod_List(ComboPart, "SELECT DISTINCT part_montkb FROM Tab_MONTGB;", "part_montkb", "part_montkb")
        ComboMontkb.Text = team
        ComboPart.Text = part
    End Sub

    Private Sub XF_MONTKB_Add_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Lod_Montkb()
        Lod_List(ComboSAF, "SELECT DISTINCT SAF FROM " & St_Table & " ORDER BY SAF;", "SAF", "SAF")
    End Sub

    Private Sub ComboSAF_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboSAF.SelectedIndexChanged
        Lod_List(ComboFsl, "SELECT DISTINCT fsl FROM " & St_Table & " WHERE (((SAF)=?)) ORDER BY fsl;", "fsl", "fsl", ComboSAF.Text)
    End Sub

    Private Sub ComboFsl_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboFsl.SelectedIndexChanged
        Lod_Students()
    End Sub

    ''' <summary>
    ''' This handles TextChanged rather than a selection event, so the members reload as a team name
    ''' is typed.
    ''' </summary>
    Private Sub ComboMontkb_TextChanged(sender As Object, e As EventArgs) Handles ComboMontkb.TextChanged
        Lod_Team()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Add_Players(ListBox1.SelectedItems, ComboMontkb.Text, ComboPart.Text)
        ' Reloading the names lists a newly typed team or part, and then the team's members
        ' refresh.
        Lod_Montkb()
        Lod_Team()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Remove_Players(ListBox2.SelectedItems)
        Lod_Montkb()
        Lod_Team()
    End Sub
End Class
