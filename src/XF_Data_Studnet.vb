' A Windows Forms screen that lists, adds, updates and deletes rows of the st_student table
' through OLE DB. The grid shows only the students whose SAF matches the combo box and whose fsl
' matches the FSL box, and it reloads whenever either one changes. Clicking a grid row copies its
' six columns into the edit fields and stores the student's ID in Picked_id, which update and
' delete use to find the row. After each save, update or delete, the button reloads both the grid
' and the SAF list. Errors are shown in message boxes and are not passed on.
Imports System.Data.OleDb
Public Class XF_Data_Studnet
    ' The ID of the student shown in the fields, as picked, saved or updated; empty after Clear.
    ' Update and delete find the row by it, so a changed ID box renames that student.
    Dim Picked_id As String = ""
    Sub Lod_DataGridviwe()
        Try
            Dim dt As DataTable = New DataTable
            ' Both filters must match exactly. OLE DB binds the two placeholders by position, so
            ' CombSAF comes first and TextFSL second.
            Dim dat As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM st_student WHERE (((SAF)=?) AND ((fsl)=?)) ORDER BY st_student.student_Name;", connString)
            dat.SelectCommand.Parameters.AddWithValue("?", CombSAF.Text)
            dat.SelectCommand.Parameters.AddWithValue("?", TextFSL.Text)
            dat.Fill(dt)
            dat.Dispose()
            ' The grid is cleared and refilled one cell at a time, so its columns must already
            ' exist in the designer.
            DataGridView1.Rows.Clear()

            For idx As Integer = 0 To dt.Rows.Count - 1
                DataGridView1.Rows.Add()
                ' Only the first six columns of SELECT * are copied, by position.
                ' DataGridView1_Click reads them as 0 ID, 1 name, 2 SAF, 3 fsl, 4 Gnc and 5 date,
                ' so the table's column order must match.
                For colIdx As Integer = 0 To 5
                    DataGridView1.Item(colIdx, idx).Value = dt.Rows(idx).Item(colIdx)

                Next

            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Sub Delet_Table()
        Try
            Dim Delet As String = "DELETE * FROM st_student WHERE (((student_id)=?));"
            Dim Cmd As OleDbCommand = New OleDbCommand(Delet, conn)
            ' When no student has been picked, for example after Clear, the typed ID box decides
            ' which row is deleted.
            Cmd.Parameters.AddWithValue("?", If(Picked_id = "", TextStudent_id.Text, Picked_id))
            ' The shared connection is opened only if it is closed. If ExecuteNonQuery throws,
            ' Close is skipped and the connection stays open, and the next call reuses it.
            If conn.State = ConnectionState.Closed Then conn.Open()
            Cmd.ExecuteNonQuery()
            conn.Close()
            MessageBox.Show("تم حذف البيانات بنجاح ", "تنبية ", MessageBoxButtons.OK)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Sub Update_Table()
        Try
            ' OLE DB ignores parameter names and binds by position, so the seven values below must
            ' follow the placeholders in order. The last one, used in the WHERE clause, is the
            ' picked student's ID, or the ID box when none is picked.
            Dim Update As String = "UPDATE st_student SET student_id =?, student_Name = ?, Gnc = ?, SAF=?, fsl= ?, student_Date =? WHERE (((student_id)=?));"
            Dim Cmd As OleDbCommand = New OleDbCommand(Update, conn)
            Cmd.Parameters.AddWithValue("?", TextStudent_id.Text)
            Cmd.Parameters.AddWithValue("?", TextStudent_N.Text)
            Cmd.Parameters.AddWithValue("?", TextGnsyh.Text)
            Cmd.Parameters.AddWithValue("?", CombSAF.Text)
            Cmd.Parameters.AddWithValue("?", TextFSL.Text)
            ' The date is stored as text with a four-digit year, then two-digit month and day. The
            ' "/" is the current culture's date separator, so the stored character can differ
            ' between machines.
            Cmd.Parameters.AddWithValue("?", DateTimePicker1.Value.ToString("yyyy/MM/dd"))
            Cmd.Parameters.AddWithValue("?", If(Picked_id = "", TextStudent_id.Text, Picked_id))
            If conn.State = ConnectionState.Closed Then conn.Open()
            Cmd.ExecuteNonQuery()
            conn.Close()
            ' The new ID replaces Picked_id, so a second update right away finds the row even if
            ' its ID was just changed.
            Picked_id = TextStudent_id.Text
            MessageBox.Show("تم تحديث البيانات بنجاح ", "تنبية ", MessageBoxButtons.OK)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Sub Insert_Table()
        ' Quotes in the ID are doubled for the literal SQL. When the check returns True, the
        ' insert is refused and the student can only be updated. The button handler still reloads
        ' afterwards.
        If Serch_Count_Table("SELECT * FROM st_student WHERE student_id= '" & TextStudent_id.Text.Replace("'", "''") & "';") = True Then
            MessageBox.Show("عفوا هذا الطالب موجود مسبقا يمكنك تحديث بياناته فقط  ", "تنبية ", MessageBoxButtons.OK)
            Exit Sub
        End If
        ' The column order here differs from the UPDATE statement (SAF and fsl come before Gnc),
        ' and the parameters below follow this list.
        Dim insert As String = "INSERT INTO st_student (student_id, student_Name, SAF, fsl, Gnc, student_Date) VALUES (?,?,?,?,?,?);"
        Dim Cmd As OleDbCommand = New OleDbCommand(insert, conn)
        Cmd.Parameters.AddWithValue("?", TextStudent_id.Text)
        Cmd.Parameters.AddWithValue("?", TextStudent_N.Text)
        Cmd.Parameters.AddWithValue("?", CombSAF.Text)
        Cmd.Parameters.AddWithValue("?", TextFSL.Text)
        Cmd.Parameters.AddWithValue("?", TextGnsyh.Text)
        Cmd.Parameters.AddWithValue("?", DateTimePicker1.Value.ToString("yyyy/MM/dd"))
        ' Only opening the connection and executing the command are inside the Try. Building the
        ' parameters is not.
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            Cmd.ExecuteNonQuery()
            conn.Close()
            ' The saved ID becomes Picked_id, so an update or delete right away targets the new
            ' row.
            Picked_id = TextStudent_id.Text
            MessageBox.Show("تم حفظ البيانات بنجاح ", "تنبية ", MessageBoxButtons.OK)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Sub Lod_SAF()
        Try
            'there is also data adapter which is a connection between database and data table
            Dim dt As DataTable = New DataTable()
            ' The combo offers only the SAF values already in the table. A new SAF value appears
            ' only after a row that uses it has been saved.
            Dim dat As OleDbDataAdapter = New OleDbDataAdapter("SELECT DISTINCT st_student.SAF FROM st_student;", connString)
            dat.Fill(dt)
            dat.Dispose()
            CombSAF.DataSource = dt
            CombSAF.DisplayMember = "SAF"
            CombSAF.ValueMember = "SAF"
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The grid reloads on every keystroke in the FSL box.
    ''' </summary>
    Private Sub TextFSL_TextChanged(sender As Object, e As EventArgs) Handles TextFSL.TextChanged
        Lod_DataGridviwe()

    End Sub
    Private Sub CombSAF_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CombSAF.SelectedIndexChanged
        Lod_DataGridviwe()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Insert_Table()
        Lod_DataGridviwe()
        ' The SAF list is reloaded so that an inserted grade shows up in the combo box.
        Lod_SAF()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' The update runs only when the user answers Yes.
        If MsgBox(" هل تريد  بالفعل  تحديث بيانات الطالب   ؟  ", vbYesNo, "تنبية مهم جداً") = vbYes Then
            Update_Table()
            Lod_DataGridviwe()
            Lod_SAF()
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If MsgBox(" هل تريد  بالفعل  حذف بيانات الطالب   ؟  ", vbYesNo, "تنبية مهم جداً") = vbYes Then
            Delet_Table()
            Lod_DataGridviwe()
            Lod_SAF()

        End If
    End Sub

    Private Sub DataGridView1_Click(sender As Object, e As EventArgs) Handles DataGridView1.Click
        Try

            ' When a click leaves no row selected, SelectedRows.Item(0) throws. The empty Catch
            ' ignores it, and the fields keep the student they show. An empty cell gives an empty
            ' field, and a missing or unreadable date gives today's, as Clear does.
            TextStudent_id.Text = DataGridView1.Item(0, DataGridView1.SelectedRows.Item(0).Index).Value & ""
            Picked_id = TextStudent_id.Text
            TextStudent_N.Text = DataGridView1.Item(1, DataGridView1.SelectedRows.Item(0).Index).Value & ""
            CombSAF.SelectedValue = DataGridView1.Item(2, DataGridView1.SelectedRows.Item(0).Index).Value
            ' This cell has no & "", so an empty fsl cell throws here. The Catch then skips the
            ' Gnc and date fields, which keep their old values.
            TextFSL.Text = DataGridView1.Item(3, DataGridView1.SelectedRows.Item(0).Index).Value
            TextGnsyh.Text = DataGridView1.Item(4, DataGridView1.SelectedRows.Item(0).Index).Value & ""
            DateTimePicker1.Value = If(IsDate(DataGridView1.Item(5, DataGridView1.SelectedRows.Item(0).Index).Value), DataGridView1.Item(5, DataGridView1.SelectedRows.Item(0).Index).Value, Date.Today)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub XF_Data_Studnetvb_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' SAF is loaded before the grid, so the first grid filter uses a combo value.
        Lod_SAF()
        Lod_DataGridviwe()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Clearing the FSL box raises TextChanged, which reloads the grid.
        TextFSL.Text = ""
        TextStudent_id.Text = ""
        Picked_id = ""
        TextStudent_N.Text = ""
        CombSAF.SelectedItem = ""
        TextGnsyh.Text = ""
        DateTimePicker1.Value = Date.Today


    End Sub
End Class
