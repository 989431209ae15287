Imports System.IO
Public Class XF_Bakup

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            Bakup(FolderBrowserDialog1.SelectedPath)
        End If
    End Sub

    ''' <summary>
    ''' Copies the three databases into folder, each name stamped with today's date (e.g.
    ''' Elnetra_2024-05-01.mdb); a copy made earlier the same day is replaced.
    ''' </summary>
    Public Sub Bakup(ByVal folder As String)
        Try
            ' Shared connections are closed so the files are copied whole.
            conn.Close()
            connT.Close()
            connDoree.Close()
            For Each N_db As String In {DatabaseName, Tadeer, Doreedb}
                File.Copy(Path.Combine("db", N_db), Path.Combine(folder, Path.GetFileNameWithoutExtension(N_db) & "_" & Date.Today.ToString("yyyy-MM-dd") & Path.GetExtension(N_db)), True)
            Next
            MessageBox.Show("تم حفظ النسخة الاحتياطية في " & folder, "تنبية ", MessageBoxButtons.OK)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
