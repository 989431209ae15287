Public Class XF_import_student_mg
    Public Sub Import_File(ByVal FilePath As String)
        Import_Students(FilePath, "st_student_Mgr", "student_id", "student_Name", "SAF", "fsl")
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Import_File(OpenFileDialog1.FileName)
        End If
    End Sub
End Class
