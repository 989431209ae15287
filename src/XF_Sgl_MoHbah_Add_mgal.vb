' Keeps a list of names in table Teams_NshaT_Nooa. The noaNshT column is loaded into ListBox4, the
' text in TxT_mgal is inserted as a new row, and rows whose noaNshT equals that text are deleted.
' Clicking a list entry copies its value into the text box, so a user can pick an entry and then
' delete it with Button3. After each insert or delete, the list is reloaded. Inserts and deletes
' open conn if it is closed, while loading uses connString through an adapter.
Imports System.Data.OleDb
Public Class XF_Sgl_MoHbah_Add_mgal

    Public Sub Delet_Table()
        Try


            ' Matches on the name rather than the id, so all duplicate rows with the same text are
            ' removed together.
            Dim my_Update_query As String = "DELETE * FROM Teams_NshaT_Nooa WHERE (((noaNshT)=?));"
            Dim my_OleDbCommand As OleDbCommand
            my_OleDbCommand = New OleDbCommand(my_Update_query, conn)
            my_OleDbCommand.Parameters.AddWithValue("?", TxT_mgal.Text)
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            my_OleDbCommand.ExecuteNonQuery()
            conn.Close()
            MessageBox.Show("تم حذف البيانات بنجاح ", "تنبية ", MessageBoxButtons.OK)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Public Sub Insert_Table()
        Try


            Dim s As String = "INSERT INTO Teams_NshaT_Nooa (noaNshT) VALUES (?);"
            Dim com As New OleDbCommand(s, conn)
            com.Parameters.AddWithValue("?", TxT_mgal.Text)
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            com.ExecuteNonQuery()
            conn.Close()
            MessageBox.Show("تم حفظ البيانات بنجاح ", "تنبية ", MessageBoxButtons.OK)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Public Sub Lod_NooaNshaT()
        Try


            Dim TB As New DataTable
            Dim DA As New OleDbDataAdapter("SELECT noaNshT_id,noaNshT FROM Teams_NshaT_Nooa;", connString)
            DA.Fill(TB)
            DA.Dispose()
            ListBox4.DataSource = TB
            ListBox4.DisplayMember = "noaNshT"
            ' ValueMember is the name, not noaNshT_id, so SelectedValue yields the text that
            ' Delet_Table matches on.
            ListBox4.ValueMember = "noaNshT"

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub XF_Sgl_MoHbah_Add_mgal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Lod_NooaNshaT()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Insert_Table()
        Lod_NooaNshaT()
    End Sub
    Private Sub ListBox4_Click(sender As Object, e As EventArgs) Handles ListBox4.Click
        ' SelectedValue is Nothing when nothing is selected, so the text box is left unchanged.
        If ListBox4.SelectedValue IsNot Nothing Then
            TxT_mgal.Text = ListBox4.SelectedValue.ToString
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Delet_Table()
        Lod_NooaNshaT()

    End Sub
End Class
