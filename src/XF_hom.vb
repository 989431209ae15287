Imports System.Data.OleDb
Public Class XF_hom
    Sub Lod_Mrhalh()
        Try
            Dim dt As DataTable = New DataTable
            Dim dat As OleDbDataAdapter = New OleDbDataAdapter("SELECT id_Mrhalh, Name_Mrhalh FROM Tab_Mrhalh ORDER BY id_Mrhalh;", connString)
            dat.Fill(dt)
            dat.Dispose()
            CombMrhalh.DataSource = dt
            CombMrhalh.DisplayMember = "Name_Mrhalh"
            CombMrhalh.ValueMember = "id_Mrhalh"
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Sub Lod_Home()
        Try
            Dim dt As DataTable = New DataTable
            Dim dat As OleDbDataAdapter = New OleDbDataAdapter("SELECT aljehah, alwzarh, name_sch, name_manager, name_teacher, name_teacher2, name_teacher3, MOSHREEF_name, aam, MRhalh FROM Tab_Home WHERE (((Tab_id)=?));", connString)
            dat.SelectCommand.Parameters.AddWithValue("?", hom_id)
            dat.Fill(dt)
            dat.Dispose()
            ' The boxes follow the column order of the SELECT above.
            Dim boxes() As TextBox = {TextJehah, TextWzarh, TextSchool, TextManager, TextTeacher, TextTeacher2, TextTeacher3, TextMoshreef, TextAam}
            For idx As Integer = 0 To boxes.Length - 1
                boxes(idx).Text = dt.Rows(0)(idx).ToString
            Next
            CombMrhalh.SelectedValue = dt.Rows(0)(9)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Sub Update_Home()
        Try
            ' Values bind by position, in the order of the SET list, then the row's Tab_id.
            Dim Update As String = "UPDATE Tab_Home SET aljehah=?, alwzarh=?, name_sch=?, name_manager=?, name_teacher=?, name_teacher2=?, name_teacher3=?, MOSHREEF_name=?, aam=?, MRhalh=? WHERE (((Tab_id)=?));"
            Dim Cmd As OleDbCommand = New OleDbCommand(Update, conn)
            For Each box As TextBox In {TextJehah, TextWzarh, TextSchool, TextManager, TextTeacher, TextTeacher2, TextTeacher3, TextMoshreef, TextAam}
                Cmd.Parameters.AddWithValue("?", box.Text)
            Next
            Cmd.Parameters.AddWithValue("?", CInt(CombMrhalh.SelectedValue))
            Cmd.Parameters.AddWithValue("?", hom_id)
            If conn.State = ConnectionState.Closed Then conn.Open()
            Cmd.ExecuteNonQuery()
            conn.Close()
            ' The report header is read again so reports show the new details.
            Tab_Hom_Lod()
            MessageBox.Show("تم حفظ البيانات بنجاح ", "تنبية ", MessageBoxButtons.OK)
        Catch ex As Exception
            conn.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub XF_hom_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Lod_Mrhalh()
        Lod_Home()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Update_Home()
    End Sub
End Class
