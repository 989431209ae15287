Imports System.Data.OleDb

Public Class XF_TNdeM
    ''' <summary>
    ''' Refills Tab_PLAY_Number with the numbers from the first to the last and prints them one a
    ''' card, with the typed line (Shar_v) on each.
    ''' </summary>
    Public Sub Print_Numbers()
        Try
            Exec_NshaT("DELETE * FROM Tab_PLAY_Number;")
            Dim com As New OleDbCommand("INSERT INTO Tab_PLAY_Number (Number_play) VALUES (?);", conn)
            com.Parameters.AddWithValue("?", 0)
            If conn.State = ConnectionState.Closed Then conn.Open()
            For i As Integer = NumericUpDown1.Value To NumericUpDown2.Value
                com.Parameters(0).Value = i
                com.ExecuteNonQuery()
            Next
            conn.Close()
        Catch ex As Exception
            conn.Close()
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        Shar_v = TextShar.Text
        Print_NshaT("Rep_TNdemNumber.rdlc", "SELECT Number_play FROM Tab_PLAY_Number ORDER BY Number_play;", "")
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Print_Numbers()
    End Sub
End Class
