Module Module_MONTKB
    ' What XF_MONTKB_Add and its twin XF_MONTKB_Add_mg share (they differ only in the student
    ' table they read); their lists are filled with Module_NshaT.Lod_List.

    ''' <summary>
    ''' Puts the chosen students into the team. Each is a row of the student list with the columns
    ''' student_id, student_Name, SAF, Gnc and student_Date (st_student_Mgr gives the last two as
    ''' empty text). A student already in that team is skipped. Image_1 starts as empty text, which
    ''' XF_MONTKB_photo reads as "no photo yet".
    ''' </summary>
    Public Sub Add_Players(ByVal students As IList, ByVal team As String, ByVal part As String)
        If team.Trim = "" Then
            MessageBox.Show("يجب كتابة اسم المنتخب أولاً", "تنبية ", MessageBoxButtons.OK)
            Exit Sub
        End If
        If students.Count = 0 Then Exit Sub
        Try
            For Each st As DataRowView In students
                If Found("SELECT id_Montgb FROM Tab_MONTGB WHERE (((ID_student)=?) AND ((name_montkb)=?));", st("student_id"), team) Then Continue For
                Exec_NshaT("INSERT INTO Tab_MONTGB (ID_student, name_stud, al_SAF, name_montkb, part_montkb, JNSYH, Birth_1, Image_1) VALUES (?,?,?,?,?,?,?,'');",
                           st("student_id"), st("student_Name"), st("SAF"), team, part, st("Gnc"), st("student_Date"))
            Next
            MessageBox.Show("تم حفظ البيانات بنجاح ", "تنبية ", MessageBoxButtons.OK)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>Takes the chosen players (rows of the team list, with id_Montgb) out of Tab_MONTGB.</summary>
    Public Sub Remove_Players(ByVal players As IList)
        If players.Count = 0 Then Exit Sub
        Try
            For Each pl As DataRowView In players
                Exec_NshaT("DELETE FROM Tab_MONTGB WHERE (((id_Montgb)=?));", pl("id_Montgb"))
            Next
            MessageBox.Show("تم حذف البيانات بنجاح ", "تنبية ", MessageBoxButtons.OK)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Module
