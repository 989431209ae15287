Public Class XF_GM_photStudent
    ''' <summary>
    ''' What XF_MONTKB_photo does for the teams' players in Tab_MONTGB, for the groups' members in
    ''' Tab_LIGAN: only the photo's file path is kept, in Image_1. Img_phach holds the path picked
    ''' through Button1 until it is saved or another member is picked.
    ''' </summary>
    Public Img_phach As String = ""

    Public Sub Lod_LIGAN()
        Lod_List(ListBox1, "SELECT DISTINCT name_LgNh FROM Tab_LIGAN;", "name_LgNh", "name_LgNh")
    End Sub
    Public Sub Lod_LIGAN_Student()
        Lod_List(ListBox2, "SELECT ID_student, name_stud FROM Tab_LIGAN WHERE (((name_LgNh)=?));", "name_stud", "ID_student", ListBox1.Text)
    End Sub

    Public Sub IMg_Student()
        PictureBox1.ImageLocation = Nothing
        If ListBox2.SelectedValue Is Nothing Then Exit Sub
        Try
            Dim tbl As New DataTable
            Fill_Table(tbl, "SELECT Image_1 FROM Tab_LIGAN WHERE (((ID_student)=?) AND ((name_LgNh)=?));", connString, New Object() {ListBox2.SelectedValue.ToString, ListBox1.Text})
            If tbl.Rows.Count > 0 AndAlso (tbl.Rows(0)(0) & "").Trim <> "" Then PictureBox1.ImageLocation = (tbl.Rows(0)(0) & "").Trim
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Saves path as the selected student's photo; "" removes it. As in XF_MONTKB_photo, every
    ''' Tab_LIGAN row of the student gets it, whatever the group.
    ''' </summary>
    Public Sub Update_IMge(ByVal path As String)
        Try
            Exec_NshaT("UPDATE Tab_LIGAN SET Image_1 =? WHERE (((ID_student)=?));", path, ListBox2.SelectedValue.ToString)
            MessageBox.Show("تم تحديث البيانات بنجاح ", "تنبية ", MessageBoxButtons.OK)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        IMg_Student()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Img_phach = OpenFileDialog1.FileName
            PictureBox1.ImageLocation = Img_phach.Trim
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Update_IMge(Img_phach)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Update_IMge("")
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        Lod_LIGAN_Student()
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox2.SelectedIndexChanged
        Img_phach = ""
        IMg_Student()
    End Sub

    Private Sub XF_GM_photStudent_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Lod_LIGAN()
        Lod_LIGAN_Student()
    End Sub
End Class
