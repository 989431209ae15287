Public Class XF_Sgl_GlAF
    ''' <summary>
    ''' The cover image picked through Button1. It stays empty until one is picked, and the cover
    ''' then prints without an image.
    ''' </summary>
    Public Img_phach As String = ""

    Public Sub Img_Select(ByVal path As String)
        Img_phach = path
        PictureBox1.ImageLocation = path
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim dlg As New OpenFileDialog
        dlg.Filter = "الصور|*.jpg;*.jpeg;*.png;*.bmp;*.gif"
        If dlg.ShowDialog() = DialogResult.OK Then
            Img_Select(dlg.FileName)
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        sub1_Glaf = TextSub1.Text
        sub2_Glaf = TextSub2.Text
        Img_Glaf = Img_phach
        Report_V = "Rep_Glaf.rdlc"
        Try
            ' The form is closed first because ShowDialog fails on a form that is already visible.
            F_Print_GLAF.Close()
            F_Print_GLAF.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
