Imports System.Data.OleDb

Module Module_MONTKB
    ''' <summary>
    ''' What XF_MONTKB_Add and its twin XF_MONTKB_Add_mg share (they differ only in the student
    ''' table they read); XF_MONTKB_Print lists its teams with Lod_List too.
    ''' Lod_List fills a list or combo from Elnetra.mdb; values bind to the ? marks of Sql in order.
    ''' The members are set before the data source, so the first SelectedIndexChanged already sees
    ''' the right Text.
    ''' </summary>
    Public Sub Lod_List(ByVal list As ListControl, ByVal Sql As String, ByVal display As String, ByVal value As String, ByVal ParamArray values() As Object)
        Try
            Dim tbl As New DataTable
            Dim dA As New OleDbDataAdapter(Sql, connString)
            For Each v As Object In values
                dA.SelectCommand.Parameters.AddWithValue("?", v)
            Next
            dA.Fill(tbl)
            dA.Dispose()
            list.DisplayMember = display
            list.ValueMember = value
            list.DataSource = tbl
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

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
            If conn.State = ConnectionState.Closed Then conn.Open()
            For Each st As DataRowView In students
                Dim found As New DataTable
                Dim dA As New OleDbDataAdapter("SELECT id_Montgb FROM Tab_MONTGB WHERE (((ID_student)=?) AND ((name_montkb)=?));", conn)
                dA.SelectCommand.Parameters.AddWithValue("?", st("student_id"))
                dA.SelectCommand.Parameters.AddWithValue("?", team)
                dA.Fill(found)
                dA.Dispose()
                If found.Rows.Count > 0 Then Continue For
                Dim Cmd As New OleDbCommand("INSERT INTO Tab_MONTGB (ID_student, name_stud, al_SAF, name_montkb, part_montkb, JNSYH, Birth_1, Image_1) VALUES (?,?,?,?,?,?,?,'');", conn)
                For Each v As Object In {st("student_id"), st("student_Name"), st("SAF"), team, part, st("Gnc"), st("student_Date")}
                    Cmd.Parameters.AddWithValue("?", v)
                Next
                Cmd.ExecuteNonQuery()
            Next
            conn.Close()
            MessageBox.Show("تم حفظ البيانات بنجاح ", "تنبية ", MessageBoxButtons.OK)
        Catch ex As Exception
            conn.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>Takes the chosen players (rows of the team list, with id_Montgb) out of Tab_MONTGB.</summary>
    Public Sub Remove_Players(ByVal players As IList)
        If players.Count = 0 Then Exit Sub
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            For Each pl As DataRowView In players
                Dim Cmd As New OleDbCommand("DELETE FROM Tab_MONTGB WHERE (((id_Montgb)=?));", conn)
                Cmd.Parameters.AddWithValue("?", pl("id_Montgb"))
                Cmd.ExecuteNonQuery()
            Next
            conn.Close()
            MessageBox.Show("تم حذف البيانات بنجاح ", "تنبية ", MessageBoxButtons.OK)
        Catch ex As Exception
            conn.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Module
