Imports System.Data.OleDb
Imports System.IO

Module Module_Import
    ''' <summary>
    ''' Adds the students of a UTF-8 text file to a student table: one student a line, the values
    ''' comma-separated in the order of Columns. A line whose id is already in the table (or is
    ''' empty) is skipped, as XF_Data_Studnet's Insert_Table refuses it. Missing values are saved
    ''' empty. Shows how many students were added.
    ''' </summary>
    Public Sub Import_Students(ByVal FilePath As String, ByVal Table As String, ByVal ParamArray Columns() As String)
        Dim added As Integer = 0
        Try
            Dim insert As String = "INSERT INTO " & Table & " (" & String.Join(", ", Columns) & ") VALUES (" & String.Join(", ", Columns.Select(Function(c) "?")) & ");"
            For Each line As String In File.ReadAllLines(FilePath, System.Text.Encoding.UTF8)
                Dim values() As String = line.Split(","c)
                Dim id As String = values(0).Trim
                If id = "" Then Continue For
                If Found("SELECT student_id FROM " & Table & " WHERE (((student_id)=?));", id) Then Continue For
                Dim Cmd As OleDbCommand = New OleDbCommand(insert, conn)
                For colIdx As Integer = 0 To Columns.Length - 1
                    Cmd.Parameters.AddWithValue("?", If(colIdx < values.Length, values(colIdx).Trim, ""))
                Next
                If conn.State = ConnectionState.Closed Then conn.Open()
                Cmd.ExecuteNonQuery()
                conn.Close()
                added += 1
            Next
            MessageBox.Show("تم حفظ البيانات بنجاح " & vbCrLf & "عدد الطلاب المضافين : " & added, "تنبية ", MessageBoxButtons.OK)
        Catch ex As Exception
            conn.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Module
