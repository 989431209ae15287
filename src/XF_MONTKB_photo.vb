Imports System.Data.OleDb

Public Class XF_MONTKB_photo
    ''' <summary>
    ''' Holds the path chosen through Button1. Picking another student empties it, so saving
    ''' before a file is picked stores an empty path.
    ''' </summary>
    Public Img_phach As String = ""
    Public Sub IMg_Student()
        Try
            Dim prod As String = ""
            Dim table As DataTable = New DataTable()
            ' 1. prepare data adapter
            Dim da As New OleDb.OleDbDataAdapter("SELECT Image_1 FROM Tab_MONTGB WHERE (((ID_student)=?) AND ((name_montkb)=?));", connString)
            ' OleDb binds parameters by position, not by name, so these two must keep the order of
            ' the ? marks: student first, then team.
            da.SelectCommand.Parameters.AddWithValue("@ID_student", ListBox2.SelectedValue.ToString)
            da.SelectCommand.Parameters.AddWithValue("@name_montkb", ListBox1.SelectedValue.ToString)
            ' 2. fill data table with data (by calling adapter)
            da.Fill(table)
            ' 3. don't forget to dispose adapter when done
            da.Dispose()
            ' Reads only the first column of the first row. With no matching row, the indexing
            ' throws and the Catch below shows the message.
            If Not IsDBNull(table.AsEnumerable.ElementAtOrDefault(0)(0)) AndAlso table.AsEnumerable.ElementAtOrDefault(0)(0) <> "" Then
                prod = table.AsEnumerable.ElementAtOrDefault(0)(0)
                PictureBox1.ImageLocation = prod.Trim
            Else
                PictureBox1.ImageLocation = Nothing
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Public Sub Delet_IMge()
        Try
            ' Keyed on ID_student alone, so the path is cleared on every row of this student,
            ' whatever the team.
            Dim sqlupdat As String = "UPDATE Tab_MONTGB SET Image_1 =''  WHERE (((ID_student)=?));"
            Dim CommandUPD As New OleDbCommand(sqlupdat, Mivatra.conn)
            CommandUPD.Parameters.AddWithValue("@ID_student", ListBox2.SelectedValue.ToString)
            ' Shared connection: it is opened only if closed, and closed again after the update.
            If conn.State = ConnectionState.Closed Then conn.Open()
            CommandUPD.ExecuteNonQuery()
            conn.Close()
            MessageBox.Show("تم تحديث البيانات بنجاح ", "تنبية ", MessageBoxButtons.OK)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Public Sub Update_IMge()
        Try
            Dim sqlupdat As String = "UPDATE Tab_MONTGB SET Image_1 =?  WHERE (((ID_student)=?));"
            Dim CommandUPD As New OleDbCommand(sqlupdat, Mivatra.conn)
            ' Positional binding: the path comes first to match SET Image_1 = ?, then the ID for
            ' the WHERE clause.
            CommandUPD.Parameters.AddWithValue("@Image_1", Img_phach)
            CommandUPD.Parameters.AddWithValue("@ID_student", ListBox2.SelectedValue.ToString)
            If conn.State = ConnectionState.Closed Then conn.Open()
            CommandUPD.ExecuteNonQuery()
            conn.Close()
            MessageBox.Show("تم تحديث البيانات بنجاح ", "تنبية ", MessageBoxButtons.OK)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Public Sub Lod_MONTGB_Student()
        ' Any failure is swallowed, and the student list stays as it was.
        Try
            ' 1. table of students of the selected team
            Dim table1 As DataTable = New DataTable()
            ' 2. prepare data adapter
            Dim da1 As New OleDb.OleDbDataAdapter("SELECT ID_student, name_stud FROM Tab_MONTGB WHERE (((name_montkb)=?));", connString)
            da1.SelectCommand.Parameters.AddWithValue("@name_montkb", ListBox1.SelectedValue.ToString)
            ' 3. fill data table with data (by calling adapter)
            da1.Fill(table1)
            ' 4. don't forget to dispose adapter when done
            da1.Dispose()
            ' 5. configure list to display data from the table
            ListBox2.DisplayMember = "name_stud"
            ListBox2.ValueMember = "ID_student"
            ListBox2.DataSource = table1

        Catch ex As Exception

        End Try
    End Sub
    Public Sub Lod_MONTGB()
        Try
            ' 1. table of team names
            Dim table1 As DataTable = New DataTable()
            ' 2. prepare data adapter
            Dim da1 As New OleDb.OleDbDataAdapter("SELECT DISTINCT name_montkb FROM Tab_MONTGB;", connString)
            ' 3. fill data table with data (by calling adapter)
            da1.Fill(table1)
            ' 4. don't forget to dispose adapter when done
            da1.Dispose()
            ' 5. configure list to display data from the table
            ListBox1.DataSource = table1
            ListBox1.DisplayMember = "name_montkb"
            ListBox1.ValueMember = "name_montkb"

        Catch ex As Exception

        End Try
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            ' Only the file path is kept and later saved, not the image itself.
            Img_phach = OpenFileDialog1.FileName
            PictureBox1.ImageLocation = Img_phach.Trim
        End If

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Update_IMge()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Delet_IMge()
        PictureBox1.ImageLocation = Nothing
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox2.SelectedIndexChanged
        Img_phach = ""
        IMg_Student()
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        Lod_MONTGB_Student()
    End Sub

    Private Sub XF_MONTKB_photo_Load(sender As Object, e As EventArgs) Handles Me.Load
        Lod_MONTGB()
        ' Loads the students of whichever team is selected once the team list is bound.
        Lod_MONTGB_Student()
    End Sub
End Class
