Imports System.Data.OleDb

Public Class XF_MONTKB_Print
    ''' <summary>
    ''' Prints the chosen team's players on Rep_MONTKB_Sgl.rdlc, as XF_OLyAmr.MyPrintReport does:
    ''' Rep_Dataset is refilled, Report_V names the report and F_Printer shows it.
    ''' </summary>
    Public Sub MyPrintReport()
        F_Printer.Close()
        Rep_Dataset.Rows.Clear()
        Try
            Dim adapter As New OleDbDataAdapter("SELECT * FROM Tab_MONTGB WHERE (((name_montkb)=?)) ORDER BY name_stud;", connString)
            adapter.SelectCommand.Parameters.AddWithValue("?", ListBox1.Text)
            adapter.Fill(Rep_Dataset)
            adapter.Dispose()
            Report_V = "Rep_MONTKB_Sgl.rdlc"
            F_Printer.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub XF_MONTKB_Print_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Lod_List(ListBox1, "SELECT DISTINCT name_montkb FROM Tab_MONTGB;", "name_montkb", "name_montkb")
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        MyPrintReport()
    End Sub
End Class
