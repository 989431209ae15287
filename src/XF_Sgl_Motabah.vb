Imports System.Data.OleDb
Public Class XF_Sgl_Motabah
    ''' <summary>
    ''' The marks of a Tab_EKTBAR row, both terms, in the grid's order. A student has one row, found
    ''' by student_id.
    ''' </summary>
    ReadOnly Marks() As String = {"MoWdbh_1", "Moshrkh_1", "ektbar_f1", "ektbar_f2", "Ektibar_finl_fasl_1", "MoWdbh_2", "Moshrkh_2", "ektbar_f1_2", "ektbar_f2_2", "Ektibar_finl_fasl_2"}

    ''' <summary>
    ''' The student table the classes and students come from. XF_Sgl_Motabah_Mgr, this form for
    ''' stage 4, reads st_student_Mgr.
    ''' </summary>
    Protected Overridable ReadOnly Property St_Table As String
        Get
            Return "st_student"
        End Get
    End Property

    ''' <summary>
    ''' Each student of the grade and class picked in DataGridView2, with their marks; a student
    ''' with no Tab_EKTBAR row yet shows empty marks.
    ''' </summary>
    Sub Lod_Motabah()
        If DataGridView2.CurrentRow Is Nothing Then Exit Sub
        Lod_Register(DataGridView1, "SELECT st.student_id, st.student_Name, " & String.Join(", ", Marks) & " FROM " & St_Table & " AS st LEFT JOIN Tab_EKTBAR ON st.student_id = Tab_EKTBAR.student_id WHERE (((st.SAF)=?) AND ((st.fsl)=?)) ORDER BY st.student_Name;", connString,
                     DataGridView2.CurrentRow.Cells("الصف").Value, DataGridView2.CurrentRow.Cells("الفصل").Value)
    End Sub

    ''' <summary>
    ''' Writes the marks of each changed student: the student's Tab_EKTBAR row is updated, or added
    ''' when there is none.
    ''' </summary>
    Sub Save_Motabah()
        DataGridView1.EndEdit()
        If DataGridView1.DataSource Is Nothing Then Exit Sub
        DataGridView1.BindingContext(DataGridView1.DataSource).EndCurrentEdit()
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            For Each row As DataRow In CType(DataGridView1.DataSource, DataTable).Rows
                If row.RowState <> DataRowState.Modified Then Continue For
                Dim com As New OleDbCommand("UPDATE Tab_EKTBAR SET " & String.Join("=?, ", Marks) & "=? WHERE (((student_id)=?));", conn)
                For Each mark As String In Marks
                    com.Parameters.AddWithValue("?", row(mark))
                Next
                com.Parameters.AddWithValue("?", row("student_id"))
                If com.ExecuteNonQuery() = 0 Then
                    ' The same values in the same order, student_id last.
                    com.CommandText = "INSERT INTO Tab_EKTBAR (" & String.Join(", ", Marks) & ", student_id) VALUES (" & String.Join(", ", Enumerable.Repeat("?", Marks.Length + 1)) & ");"
                    com.ExecuteNonQuery()
                End If
            Next
            conn.Close()
            MessageBox.Show("تم حفظ البيانات بنجاح ", "تنبية ", MessageBoxButtons.OK)
        Catch ex As Exception
            conn.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub XF_Sgl_Motabah_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The grid keeps its own Arabic columns, each bound to a field by DataPropertyName.
        DataGridView1.AutoGenerateColumns = False
        ' The table name is the form's own, never typed by the user.
        Lod_Register(DataGridView2, "SELECT DISTINCT SAF AS [الصف], fsl AS [الفصل] FROM " & St_Table & " ORDER BY SAF, fsl;", connString)
        Lod_Motabah()
    End Sub

    Private Sub DataGridView2_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView2.SelectionChanged
        Lod_Motabah()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Save_Motabah()
        Lod_Motabah()
    End Sub
End Class
