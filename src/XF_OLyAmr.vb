' Shows team names from Tab_MONTGB in ListBox1 and, whenever the selection changes, that team's
' members in ListBox2. Both print buttons run a parameterised query into Rep_Dataset through
' MyPrintReport, which then opens F_Printer as a dialog with the chosen report file name in
' Report_V. Teams must be loaded before members, since the member query takes the selected team as
' its parameter.
Imports System.Data.OleDb

Public Class XF_OLyAmr
    ''' <summary>
    ''' Prints with a query that has no parameters.
    ''' </summary>
    Public Sub MyPrintReport(ByVal strSql As String, ByVal Name_Report As String)
        MyPrintReport(strSql, Name_Report, New Object() {})
    End Sub

    ''' <summary>
    ''' OleDb placeholders are positional, so values must be in the same order as the "?" marks in
    ''' strSql. Rows are cleared first because Fill adds to what the table already holds. Any
    ''' failure is only shown as a message, and the dialog is then not opened.
    ''' </summary>
    Private Sub MyPrintReport(ByVal strSql As String, ByVal Name_Report As String, ByVal values() As Object)
        F_Printer.Close()
        Rep_Dataset.Rows.Clear()
        Try
            Dim adapter As New OleDb.OleDbDataAdapter(strSql, connString)
            For Each value As Object In values
                adapter.SelectCommand.Parameters.AddWithValue("?", value)
            Next
            adapter.Fill(Rep_Dataset)
            Report_V = Nothing
            Report_V = Name_Report
            F_Printer.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub Lod_MONTGB_Student()
        Try
            Dim tabl As New DataTable
            Dim Stclass As String = "SELECT ID_student, name_stud FROM Tab_MONTGB WHERE (((name_montkb)=?));"

            Dim dAdapter_Mmo As New OleDbDataAdapter(Stclass, connString)
            ' With no team selected, SelectedValue is Nothing. On any failure the member list is
            ' cleared so no previous team's members remain.
            dAdapter_Mmo.SelectCommand.Parameters.AddWithValue("?", ListBox1.SelectedValue.ToString)

            dAdapter_Mmo.Fill(tabl)
            dAdapter_Mmo.Dispose()

            ListBox2.DataSource = tabl
            ListBox2.DisplayMember = "name_stud"
            ListBox2.ValueMember = "ID_student"
        Catch ex As Exception
            ListBox2.DataSource = Nothing
            ' A failure caused by having no team selected is expected and stays silent.
            If ListBox1.SelectedValue IsNot Nothing Then
                MessageBox.Show(ex.Message)
            End If
        End Try
    End Sub
    Public Sub Lod_MoNTKB()
        Try
            Dim tabl As New DataTable
            ' DISTINCT leaves one entry per team name.
            Dim Stclass As String = "SELECT DISTINCT name_montkb FROM Tab_MONTGB ;"

            Dim dAdapter_Mmo As New OleDbDataAdapter(Stclass, connString)

            dAdapter_Mmo.Fill(tabl)
            dAdapter_Mmo.Dispose()

            ListBox1.DataSource = tabl
            ListBox1.DisplayMember = "name_montkb"
            ' Display and value are the same column, so SelectedValue is the team name used as the
            ' member query's parameter.
            ListBox1.ValueMember = "name_montkb"
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        Lod_MONTGB_Student()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        LLoc_v = TextLLoc.Text
        ' Dates are kept as text, year first, with the month and day as two digits.
        IN_date_v = DateTimePicker1.Value.ToString("yyyy/MM/dd")
        To_date_v = DateTimePicker2.Value.ToString("yyyy/MM/dd")
        Dim Strtybb As String = "SELECT * FROM Tab_MONTGB WHERE (((name_montkb)=?));"
        MyPrintReport(Strtybb, "Rep_MONTKB_MofgtWlyamr.rdlc", New Object() {ListBox1.Text})
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        'طباعة لفرد محدد
        LLoc_v = TextLLoc.Text
        IN_date_v = DateTimePicker1.Value.ToString("yyyy/MM/dd")
        To_date_v = DateTimePicker2.Value.ToString("yyyy/MM/dd")
        Dim Strtybb As String = "SELECT * FROM Tab_MONTGB WHERE (((name_montkb)=?) AND ((ID_student)=?));"

        ' Without a chosen member nothing is printed, and the check avoids calling ToString on
        ' Nothing below.
        If ListBox2.SelectedValue Is Nothing Then
            Return
        End If
        MyPrintReport(Strtybb, "Rep_MONTKB_MofgtWlyamr.rdlc", New Object() {ListBox1.Text, ListBox2.SelectedValue.ToString})
    End Sub

    Private Sub XF_OLyAmr_Load(sender As Object, e As EventArgs) Handles Me.Load
        Lod_MoNTKB()
        ' With no teams, the member list ends up empty through the failure path.
        Lod_MONTGB_Student()
    End Sub
End Class
