Imports System.Data.OleDb
Public Class XF_Edad_Data

    ''' <summary>
    ''' The tables each box empties, in the order CheckBox1..CheckBox4; the league tables (the
    ''' last) are in doree.mdb, the others in Elnetra.mdb.
    ''' </summary>
    Dim Tables()() As String = {
        New String() {"st_student", "st_student_Mgr"},
        New String() {"Tab_EKTBAR", "ج_موهبة", "Tab_Halat_Mrdi", "Tab_sgl_ohad", "Tab_sgl_Msroof", "Tab_sgl_WRD", "Tab_sgl_SDR"},
        New String() {"Tab_KOTAH", "Tab_LIGAN", "Tab_MONTGB", "Tab_TGREER", "Tab_Out_mshRkh"},
        New String() {"Tab_DOREE", "Tab_DOREE_Group", "Tab_teams", "Tab_teams_group"}}

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If MessageBox.Show("هل أنت متأكد أنك تريد حذف البيانات المحددة نهائيا   ", "تنبية !", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
            Edad_Data()
        End If
    End Sub

    ''' <summary>Empties the tables of every ticked box.</summary>
    Public Sub Edad_Data()
        Dim boxes() As CheckBox = {CheckBox1, CheckBox2, CheckBox3, CheckBox4}
        Try
            For k = 0 To 3
                If Not boxes(k).Checked Then Continue For
                Dim cn As OleDbConnection = If(k = 3, connDoree, conn)
                If cn.State = ConnectionState.Closed Then cn.Open()
                For Each t As String In Tables(k)
                    Dim CMD As New OleDbCommand("DELETE * FROM [" & t & "];", cn)
                    CMD.ExecuteNonQuery()
                Next
                cn.Close()
            Next
            MessageBox.Show("تم حذف البيانات بنجاح ", "تنبية ", MessageBoxButtons.OK)
        Catch ex As Exception
            conn.Close()
            connDoree.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
