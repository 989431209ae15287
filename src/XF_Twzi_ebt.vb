' Maintains a weekly plan table, Twzia_mnhj_eb, for one alSAF and one alfslDrase at a time. The
' list boxes are filled from lookup tables, and their selections drive every query. A row is keyed
' by alSAF, alfslDrase and alWeek: Button6 inserts or updates by that key, Delet_Table removes by
' it, and Button1 and Button3 fill in its date_in and date_to. After each write, Lod_Twzia reloads
' the grid. The grid's column order is the contract that DataGridView1_Click, Delet_Table and
' Button3 read back by index.
Imports System.Data
Imports System.Data.OleDb
Public Class XF_Twzi_ebt


    ''' <summary>
    ''' Rep_Dataset is emptied before Fill so rows from an earlier report do not carry over, and
    ''' Report_V is set before ShowDialog so the report name is in place when the modal dialog
    ''' opens.
    ''' </summary>
    Sub MyPrintReport(ByVal strSql As String, ByVal Name_Report As String)
        F_Printer.Close()
        Rep_Dataset.Rows.Clear()
        Try
            Dim daH = New OleDbDataAdapter(strSql, connStringT)
            daH.Fill(Rep_Dataset)
            Report_V = Nothing
            Report_V = Name_Report
            F_Printer.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Public Sub Delet_Table()
        If DataGridView1.SelectedRows.Count = 0 Then
            MessageBox.Show("يجب تحديد السجل المراد حذفه", "تنبية", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
        Else
            Dim Str_Sql As String
            Try
                If MessageBox.Show("هل أنت متأكد أنك تريد حذف السجل الحالي   ", "تنبية !", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                    ' OleDb binds ? markers by position, not by the parameter names, so the three
                    ' AddWithValue calls below must stay in alWeek, alSAF, alfslDrase order.
                    Str_Sql = "DELETE * FROM Twzia_mnhj_eb WHERE (((alWeek)=?) AND ((alSAF )=?) AND ((alfslDrase)=?));"
                    Dim CMD = New OleDbCommand(Str_Sql, connT)
                    ' Grid column 4 holds alWeek (see Lod_Twzia); appending "" turns a Nothing
                    ' cell into an empty string.
                    CMD.Parameters.AddWithValue("@alWeek", DataGridView1.Item(4, DataGridView1.SelectedRows(0).Index).Value & "")
                    CMD.Parameters.AddWithValue("@alSAF", ListBox3.Text)
                    CMD.Parameters.AddWithValue("@alfslDrase", ListBox1.Text)
                    If connT.State = ConnectionState.Closed Then connT.Open()
                    CMD.ExecuteNonQuery()
                    connT.Close()
                    MessageBox.Show("  تم الحذف بنجاح   ", "تنبية ", MessageBoxButtons.OK)
                    Lod_Twzia()
                End If

            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub
    Public Sub Isert_table()
        Try
            ' date_in and date_to start as empty strings; Button1 or Button3 fills them in later.
            ' There are seven ? markers, and the seven parameters are added in exactly that column
            ' order.
            Dim Str_Sql As String = "INSERT INTO Twzia_mnhj_eb (alfslDrase, alSAF, alWeek,num_week, alWHDAH, alMharh,date_in,date_to,add_hsah) VALUES (?,?,?,?,?,?,'','',?);"
            Dim CMD = New OleDbCommand(Str_Sql, connT)
            CMD.Parameters.AddWithValue("@alfslDrase", ListBox1.Text)
            CMD.Parameters.AddWithValue("@alSAF", ListBox3.Text)
            CMD.Parameters.AddWithValue("@alWeek", ListBox_Week.Text)
            ' SelectedValue is num_week because Lod_week binds ValueMember to it, while Text is
            ' the displayed name_week stored as alWeek.
            CMD.Parameters.AddWithValue("@num_week", ListBox_Week.SelectedValue)
            CMD.Parameters.AddWithValue("@alWHDAH", ListBox_Whdah.Text)
            CMD.Parameters.AddWithValue("@alMharh", Text_Mharh.Text)
            CMD.Parameters.AddWithValue("@add_hsah", TextAdd_hsas.Text)
            If connT.State = ConnectionState.Closed Then connT.Open()
            CMD.ExecuteNonQuery()
            connT.Close()
            MessageBox.Show("  تم الحفظ بنجاح   ", "تنبية ", MessageBoxButtons.OK)
            Lod_Twzia()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub UPDATE_table()
        Try
            Dim Str_Sql As String
            ' Parameters go in the order the markers appear: the four SET values first, then the
            ' three WHERE key values, which are the same key Button6 checked.
            Str_Sql = "UPDATE  Twzia_mnhj_eb Set  alWHDAH=?,alMharh=?,num_week=?,add_hsah=? WHERE (((alWeek)=?) AND ((alSAF)=?) AND ((Twzia_mnhj_eb.alfslDrase)=?));"
            Dim CMD = New OleDbCommand(Str_Sql, connT)
            CMD.Parameters.AddWithValue("@alWHDAH", ListBox_Whdah.Text)
            CMD.Parameters.AddWithValue("@alMharh", Text_Mharh.Text)
            CMD.Parameters.AddWithValue("@num_week", ListBox_Week.SelectedValue)
            CMD.Parameters.AddWithValue("@add_hsah", TextAdd_hsas.Text)
            CMD.Parameters.AddWithValue("@alWeek", ListBox_Week.Text)
            CMD.Parameters.AddWithValue("@alSAF", ListBox3.Text)
            CMD.Parameters.AddWithValue("@alfslDrase", ListBox1.Text)
            If connT.State = ConnectionState.Closed Then connT.Open()
            CMD.ExecuteNonQuery()
            connT.Close()
            MessageBox.Show("  تم التعديل بنجاح   ", "تنبية ", MessageBoxButtons.OK)
            Lod_Twzia()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub Lod_Whdah()
        Try
            Dim dtH = New DataTable
            ' Rows with an empty alWHDAH are excluded. DISTINCT is over the alWHDAH and MsLsL
            ' pair, so the same alWHDAH under two MsLsL values would appear twice.
            Dim daH = New OleDbDataAdapter("SELECT DISTINCT Manhag_eb.alWHDAH, Manhag_eb.MsLsL FROM Manhag_eb WHERE (((alSAF)=?)  AND ((alWHDAH)<>'')) ORDER BY MsLsL;", connStringT)
            daH.SelectCommand.Parameters.AddWithValue("@alSAF", ListBox3.Text)
            daH.Fill(dtH)
            daH.Dispose()
            ListBox_Whdah.DataSource = dtH
            ListBox_Whdah.DisplayMember = "alWHDAH"
            ListBox_Whdah.ValueMember = "alWHDAH"
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub Lod_Twzia()
        Try
            Dim dtH = New DataTable
            ' The ten selected columns land in grid columns 0 to 9 in this order: Twzia_id,
            ' num_week, alfslDrase, alSAF, alWeek, date_in, date_to, alWHDAH, alMharh, add_hsah.
            ' Reordering them breaks every index-based read of the grid.
            Dim daH = New OleDbDataAdapter("SELECT Twzia_id, num_week,alfslDrase,alSAF,alWeek , date_in , date_to , alWHDAH  , alMharh,add_hsah  FROM Twzia_mnhj_eb WHERE (((Twzia_mnhj_eb.alSAF)=?) AND ((Twzia_mnhj_eb.alfslDrase)=?)) ORDER BY Twzia_mnhj_eb.num_week;", connStringT)
            daH.SelectCommand.Parameters.AddWithValue("@alSAF", ListBox3.Text)
            daH.SelectCommand.Parameters.AddWithValue("@alfslDrase", ListBox1.Text)
            daH.Fill(dtH)
            daH.Dispose()
            ' The grid is filled by hand rather than bound, so it is cleared first, and row i of
            ' the table always becomes row i of the grid.
            DataGridView1.Rows.Clear()
            For i = 0 To dtH.Rows.Count - 1
                DataGridView1.Rows.Add()
                DataGridView1.Item(0, i).Value = dtH.Rows(i).Item(0)
                DataGridView1.Item(1, i).Value = dtH.Rows(i).Item(1)
                DataGridView1.Item(2, i).Value = dtH.Rows(i).Item(2)
                DataGridView1.Item(3, i).Value = dtH.Rows(i).Item(3)
                DataGridView1.Item(4, i).Value = dtH.Rows(i).Item(4)
                DataGridView1.Item(5, i).Value = dtH.Rows(i).Item(5)
                DataGridView1.Item(6, i).Value = dtH.Rows(i).Item(6)
                DataGridView1.Item(7, i).Value = dtH.Rows(i).Item(7)
                DataGridView1.Item(8, i).Value = dtH.Rows(i).Item(8)
                DataGridView1.Item(9, i).Value = dtH.Rows(i).Item(9)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Public Sub Lod_SAF()
        Try
            Dim dtH = New DataTable
            ' Only rows whose Mrhalah matches the literal are listed, ordered by MsLsL rather than
            ' by name.
            Dim daH = New OleDbDataAdapter("SELECT Tab_SAF.alsaf, Tab_SAF.MsLsL FROM Tab_SAF WHERE Mrhalah='ابتدائي' ORDER BY Tab_SAF.MsLsL;", connStringT)
            daH.Fill(dtH)
            daH.Dispose()
            ListBox3.DataSource = dtH
            ListBox3.DisplayMember = "alsaf"
            ListBox3.ValueMember = "alsaf"
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Public Sub Lod_week()
        Try
            Dim dtH = New DataTable
            ' Binding name_week as display and num_week as value lets the insert and update store
            ' both the text and its number.
            Dim daH = New OleDbDataAdapter("SELECT num_week,name_week FROM Tab_Week;", connStringT)
            daH.Fill(dtH)
            daH.Dispose()
            ListBox_Week.DataSource = dtH
            ListBox_Week.DisplayMember = "name_week"
            ListBox_Week.ValueMember = "num_week"
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Public Sub Lod_Mharh()
        Try
            Dim dtH = New DataTable
            ' Depends on both ListBox3 and ListBox_Whdah, so it is rerun from the ListBox_Whdah
            ' selection handler rather than on load.
            Dim daH = New OleDbDataAdapter("SELECT alMharh FROM Manhag_eb WHERE alSAF=? AND alWHDAH=? ORDER BY alMharh ;", connStringT)
            daH.SelectCommand.Parameters.AddWithValue("@alSAF", ListBox3.Text)
            daH.SelectCommand.Parameters.AddWithValue("@alWHDAH", ListBox_Whdah.Text)
            daH.Fill(dtH)
            daH.Dispose()
            ListBox_Mharh.DataSource = dtH
            ListBox_Mharh.DisplayMember = "alMharh"
            ListBox_Mharh.ValueMember = "alMharh"
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub XF_Twzi_ebt_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ListBox1 gets a selection first, and Lod_SAF runs before Lod_Twzia and Lod_Whdah because
        ' both filter on ListBox1.Text and ListBox3.Text.
        ListBox1.SelectedIndex = 0
        Lod_SAF()
        Lod_Twzia()
        Lod_Whdah()
        Lod_week()

    End Sub

    Private Sub ListBox3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox3.SelectedIndexChanged
        ' A new alSAF changes both the alWHDAH choices and the rows shown in the grid.
        Lod_Whdah()
        Lod_Twzia()
    End Sub

    Private Sub ListBox_Whdah_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox_Whdah.SelectedIndexChanged
        Lod_Mharh()
        ' Only TextAdd_hsas is cleared here; Text_Mharh keeps anything already appended from
        ' ListBox_Mharh.
        TextAdd_hsas.Text = ""
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        Lod_Twzia()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click


        ' Quotes in the values are doubled so they stay inside the string literals. A False result
        ' means no row exists for this alSAF, alfslDrase and alWeek, which leads to an insert;
        ' otherwise the existing row is updated.
        If Serch_Count_Table2("Select * FROM Twzia_mnhj_eb WHERE (((alSAF)='" & ListBox3.Text.Replace("'", "''") & "') AND ((alfslDrase)='" & ListBox1.Text.Replace("'", "''") & "') AND ((alWeek)='" & ListBox_Week.Text.Replace("'", "''") & "')); ") = False Then
            Isert_table()
            Lod_Twzia()
            Text_Mharh.Text = ""
            TextAdd_hsas.Text = ""
        Else
            UPDATE_table()
            Lod_Twzia()
            Text_Mharh.Text = ""
            TextAdd_hsas.Text = ""
        End If
    End Sub

    Private Sub DataGridView1_Click(sender As Object, e As EventArgs) Handles DataGridView1.Click
        If DataGridView1.SelectedRows.Count = 0 Then Exit Sub
        Dim kk As Integer
        kk = DataGridView1.SelectedRows(0).Index
        ' The two list boxes are set before the two text boxes because selecting a new week or
        ' alWHDAH runs handlers that clear those text boxes; filling the text boxes first would
        ' lose the values.
        ListBox1.Text = DataGridView1.Item(2, kk).Value.ToString
        ListBox3.Text = DataGridView1.Item(3, kk).Value.ToString
        ListBox_Week.Text = DataGridView1.Item(4, kk).Value.ToString
        ListBox_Whdah.Text = DataGridView1.Item(7, kk).Value.ToString
        Text_Mharh.Text = DataGridView1.Item(8, kk).Value.ToString
        TextAdd_hsas.Text = DataGridView1.Item(9, kk).Value.ToString
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Uses the same alSAF and alfslDrase filter and num_week ordering as the grid, so the
        ' report lists the same weeks in the same order.
        Dim strSql = "SELECT * FROM Twzia_mnhj_eb WHERE (((Twzia_mnhj_eb.alSAF)='" & ListBox3.Text.Replace("'", "''") & "') AND ((Twzia_mnhj_eb.alfslDrase)='" & ListBox1.Text.Replace("'", "''") & "')) ORDER BY Twzia_mnhj_eb.num_week;"
        MyPrintReport(strSql, "Rep_Twzia.rdlc")
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim New_riqh_TO As Date
        Dim New_riqh_IN As Date
        ' Formatting and then converting back keeps only the calendar day, so no time of day from
        ' the pickers carries into the dates written.
        New_riqh_IN = CDate(DateTimePicker1.Value.ToString("yyyy/MM/dd"))
        New_riqh_TO = CDate(DateTimePicker2.Value.ToString("yyyy/MM/dd"))
        Dim Str_Sql As String = ""
        Try
            Dim dtH = New DataTable
            Dim daH = New OleDbDataAdapter("SELECT Twzia_id,date_in,date_to FROM Twzia_mnhj_eb  WHERE (((Twzia_mnhj_eb.alSAF)=?) AND ((Twzia_mnhj_eb.alfslDrase)=?)) ORDER BY Twzia_mnhj_eb.num_week;", connStringT)
            daH.SelectCommand.Parameters.AddWithValue("@alSAF", ListBox3.Text)
            daH.SelectCommand.Parameters.AddWithValue("@alfslDrase", ListBox1.Text)
            daH.Fill(dtH)
            daH.Dispose()
            ' Rows come in num_week order, and both dates move forward seven days per row. For
            ' example, with three rows, the first gets the picker dates, the second those dates
            ' plus 7, and the third plus 14.
            For i = 0 To dtH.Rows.Count - 1
                Str_Sql = "UPDATE  Twzia_mnhj_eb SET  date_in=?,date_to=? WHERE (((Twzia_id)=?));"
                Dim CMD = New OleDbCommand(Str_Sql, connT)
                CMD.Parameters.AddWithValue("@date_in", New_riqh_IN.ToString("yyyy/MM/dd"))
                CMD.Parameters.AddWithValue("@date_to", New_riqh_TO.ToString("yyyy/MM/dd"))
                CMD.Parameters.AddWithValue("@Twzia_id", dtH.Rows(i).Item(0))
                If connT.State = ConnectionState.Closed Then connT.Open()
                CMD.ExecuteNonQuery()
                New_riqh_IN = New_riqh_IN.AddDays(7)
                New_riqh_TO = New_riqh_TO.AddDays(7)
            Next
            ' The connection stays open across the loop and is closed once after the last update.
            connT.Close()
            MessageBox.Show("  تم بنجاح توزيع التواريخ على الاسابيع  ", "تنبية ", MessageBoxButtons.OK)
            Lod_Twzia()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Try
            ' Unlike Button1, this updates only the week of the selected grid row, using the
            ' picker dates as they are without any offset.
            Dim Str_Sql As String = "UPDATE  Twzia_mnhj_eb SET  date_in=?,date_to=? WHERE (((alWeek)=?) AND  ((Twzia_mnhj_eb.alSAF)=?) AND ((Twzia_mnhj_eb.alfslDrase)=?));"
            Dim CMD = New OleDbCommand(Str_Sql, connT)
            CMD.Parameters.AddWithValue("@date_in", DateTimePicker1.Value.ToString("yyyy/MM/dd"))
            CMD.Parameters.AddWithValue("@date_to", DateTimePicker2.Value.ToString("yyyy/MM/dd"))
            CMD.Parameters.AddWithValue("@alWeek", DataGridView1.Item(4, DataGridView1.SelectedRows(0).Index).Value & "")
            CMD.Parameters.AddWithValue("@alSAF", ListBox3.Text)
            CMD.Parameters.AddWithValue("@alfslDrase", ListBox1.Text)
            If connT.State = ConnectionState.Closed Then connT.Open()
            CMD.ExecuteNonQuery()
            connT.Close()
            MessageBox.Show("  تم التعديل بنجاح   ", "تنبية ", MessageBoxButtons.OK)
            Lod_Twzia()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Delet_Table already reloads after a confirmed delete, so this second Lod_Twzia only
        ' repeats the load.
        Delet_Table()
        Lod_Twzia()
    End Sub

    Private Sub ListBox_Mharh_DoubleClick(sender As Object, e As EventArgs) Handles ListBox_Mharh.DoubleClick
        ' Each double-clicked item is appended followed by a line break, so Text_Mharh builds up
        ' one entry per line.
        Text_Mharh.Text += ListBox_Mharh.Text + vbCrLf
    End Sub

    Private Sub ListBox_Week_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox_Week.SelectedIndexChanged
        ' Changing the week starts a fresh entry, so both free-text fields are emptied.
        Text_Mharh.Text = ""
        TextAdd_hsas.Text = ""

    End Sub
End Class
