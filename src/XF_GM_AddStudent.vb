Public Class XF_GM_AddStudent
    ''' <summary>
    ''' The student table the grade, class and student lists read. XF_GM_AddStudent_mg is this
    ''' form on st_student_Mgr.
    ''' </summary>
    Protected Overridable ReadOnly Property St_Table As String
        Get
            Return "st_student"
        End Get
    End Property

    Public Sub Lod_SAF()
        Lod_List(CombSAF, "SELECT DISTINCT SAF FROM " & St_Table & " ORDER BY SAF;", "SAF", "SAF")
    End Sub
    Public Sub Lod_Fsl()
        Lod_List(ComboFsl, "SELECT DISTINCT fsl FROM " & St_Table & " WHERE (((SAF)=?)) ORDER BY fsl;", "fsl", "fsl", CombSAF.Text)
    End Sub
    Public Sub Lod_Students()
        Lod_List(ListBox1, "SELECT student_id, student_Name, SAF FROM " & St_Table & " WHERE (((SAF)=?) AND ((fsl)=?)) ORDER BY student_Name;", "student_Name", "student_id", CombSAF.Text, ComboFsl.Text)
        ' As with the members: only the students the user picks are added.
        ListBox1.ClearSelected()
    End Sub
    Public Sub Lod_Gmah()
        Lod_List(ComboGmah, "SELECT Name_Gmah FROM Tab_GMAH ORDER BY Name_Gmah;", "Name_Gmah", "Name_Gmah")
    End Sub
    Public Sub Lod_Mhmah()
        Lod_List(ComboMhmah, "SELECT Mohmah FROM Tab_GMAH_MHam WHERE (((Name_gmah)=?)) ORDER BY Mohmah;", "Mohmah", "Mohmah", ComboGmah.Text)
    End Sub
    Public Sub Lod_Members()
        Lod_List(ListBox2, "SELECT id_LIGAN, name_stud FROM Tab_LIGAN WHERE (((name_LgNh)=?)) ORDER BY name_stud;", "name_stud", "id_LIGAN", ComboGmah.Text)
        ' Binding selects the first member; none stays selected, so removing takes only those the user picks.
        ListBox2.ClearSelected()
    End Sub

    ''' <summary>
    ''' Puts the selected students into the group with the role. A group or role typed for the
    ''' first time is kept in Tab_GMAH / Tab_GMAH_MHam so the lists offer it; a student already in
    ''' the group is skipped.
    ''' </summary>
    Public Sub Add_Students()
        Dim gmah As String = ComboGmah.Text.Trim
        Dim mhmah As String = ComboMhmah.Text.Trim
        If gmah = "" Or ListBox1.SelectedItems.Count = 0 Then
            MessageBox.Show("حدد الجماعة والطلاب أولا", "تنبية ", MessageBoxButtons.OK)
            Exit Sub
        End If
        Try
            If Not Found("SELECT Name_Gmah FROM Tab_GMAH WHERE (((Name_Gmah)=?));", gmah) Then
                Exec_NshaT("INSERT INTO Tab_GMAH (Name_Gmah) VALUES (?);", gmah)
            End If
            If mhmah <> "" AndAlso Not Found("SELECT Mohmah FROM Tab_GMAH_MHam WHERE (((Name_gmah)=?) AND ((Mohmah)=?));", gmah, mhmah) Then
                Exec_NshaT("INSERT INTO Tab_GMAH_MHam (Name_gmah, Mohmah) VALUES (?,?);", gmah, mhmah)
            End If
            For Each st As DataRowView In ListBox1.SelectedItems
                If Found("SELECT id_LIGAN FROM Tab_LIGAN WHERE (((ID_student)=?) AND ((name_LgNh)=?));", st("student_id"), gmah) Then Continue For
                Exec_NshaT("INSERT INTO Tab_LIGAN (ID_student, name_stud, al_SAF, name_LgNh, mhmah) VALUES (?,?,?,?,?);", st("student_id"), st("student_Name"), st("SAF"), gmah, mhmah)
            Next
            MessageBox.Show("تم حفظ البيانات بنجاح ", "تنبية ", MessageBoxButtons.OK)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' Reloading the groups selects the first one, so the typed group and role are put back.
        Lod_Gmah()
        ComboGmah.Text = gmah
        Lod_Members()
        Lod_Mhmah()
        ComboMhmah.Text = mhmah
    End Sub

    ''' <summary>Takes the selected members out of the group.</summary>
    Public Sub Remove_Students()
        If ListBox2.SelectedItems.Count = 0 Then Exit Sub
        Try
            For Each m As DataRowView In ListBox2.SelectedItems
                Exec_NshaT("DELETE * FROM Tab_LIGAN WHERE (((id_LIGAN)=?));", m("id_LIGAN"))
            Next
            MessageBox.Show("تم حذف البيانات بنجاح ", "تنبية ", MessageBoxButtons.OK)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Lod_Members()
    End Sub

    Private Sub CombSAF_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CombSAF.SelectedIndexChanged
        Lod_Fsl()
    End Sub

    Private Sub ComboFsl_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboFsl.SelectedIndexChanged
        Lod_Students()
    End Sub

    Private Sub ComboGmah_TextChanged(sender As Object, e As EventArgs) Handles ComboGmah.TextChanged
        Lod_Mhmah()
        Lod_Members()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Add_Students()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Remove_Students()
    End Sub

    Private Sub XF_GM_AddStudent_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each list filters on the one before it, so they load in this order.
        Lod_SAF()
        Lod_Fsl()
        Lod_Students()
        Lod_Gmah()
        Lod_Mhmah()
        Lod_Members()
    End Sub
End Class
