Public Class XF_import_stud
    Public Sub Import_File(ByVal FilePath As String)
        Import_Students(FilePath, "st_student", "student_id", "student_Name", "SAF", "fsl", "Gnc", "student_Date")
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Import_File(OpenFileDialog1.FileName)
        End If
    End Sub
End Class
