' A Windows form that keeps a weekly plan in Twzia_mnhj_mot, where each row is keyed by term
' (ListBox1 text), class (ListBox3 text) and week name (ListBox_Week text). Lookup lists are
' filled from Tab_SAF, Tab_Week and Manhag_motawst, and they cascade: changing the class reloads
' units and the grid, and changing the unit reloads the topic list. Reads use adapters built on
' ConnModule.connStringT, which open and close their own connection. Writes share
' ConnModule.connT, which is opened only when closed and closed after the command. Every
' successful write ends with Lod_Twzia, so DataGridView1 always shows the current class and term.
Imports System.Data.OleDb
Public Class XF_Twzi_mot
    ''' <summary>
    ''' Rep_Dataset's rows are cleared first so Fill does not add this report's rows to the previous
    ''' one's, and Report_V is set before ShowDialog so it already holds the report name while the
    ''' dialog runs.
    ''' </summary>
    Sub MyPrintReport(strSql As String, Name_Report As String)
        F_Printer.Close()
        Rep_Dataset.Rows.Clear()
        Try


            Dim dada As New OleDbDataAdapter(strSql, ConnModule.connStringT)
            dada.Fill(Rep_Dataset)
            Report_V = Nothing
            Report_V = Name_Report
            F_Printer.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Deletes every row whose week equals column 4 of the selected grid row and whose class and
    ''' term equal the current list texts, not just the single clicked record. With no selected row
    ''' it only shows a notice.
    ''' </summary>
    Sub Delet_Table()

        If DataGridView1.SelectedRows.Count = 0 Then

            MessageBox.Show("يجب تحديد السجل المراد حذفه", "تنبية", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
        Else
            Try
                Dim yu As Integer
                ' MessageBox.Show returns a DialogResult, and its Yes value equals vbYes, so the
                ' integer comparison below works.
                yu = MessageBox.Show("هل أنت متأكد أنك تريد حذف السجل الحالي   ", "تنبية !", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                If yu = vbYes Then
                    Dim StrDalet As String
                    ' OleDb binds parameters by position, not by name, so the three AddWithValue
                    ' calls must follow the order of the markers: week, class, term.
                    StrDalet = "DELETE * FROM Twzia_mnhj_mot WHERE (((alWeek)=?) AND ((alSAF )=?) AND ((alfslDrase)=?));"
                    Dim comt = New OleDbCommand(StrDalet, ConnModule.connT)
                    comt.Parameters.AddWithValue("@alWeek", Convert.ToString(DataGridView1.Item(4, DataGridView1.SelectedRows(0).Index).Value))
                    comt.Parameters.AddWithValue("@alSAF", ListBox3.Text)
                    comt.Parameters.AddWithValue("@alfslDrase", ListBox1.Text)
                    ' If ExecuteNonQuery throws, the Close below is skipped and connT stays open.
                    ' The state check then lets the next command reuse it instead of failing on a
                    ' second Open.
                    If ConnModule.connT.State = ConnectionState.Closed Then
                        ConnModule.connT.Open()
                    End If
                    comt.ExecuteNonQuery()
                    ConnModule.connT.Close()

                    MessageBox.Show("  تم الحذف بنجاح   ", "تنبية ", MessageBoxButtons.OK)
                    Lod_Twzia()
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' date_in and date_to are written as empty strings here. Button1 or Button3 fills them later.
    ''' num_week takes the Tab_Week number behind the selected week, while alWeek takes its
    ''' displayed name.
    ''' </summary>
    Sub Isert_table()
        Try
            Dim StrInst As String
            ' Seven markers match the seven parameters added below, in the same order.
            StrInst = "INSERT INTO Twzia_mnhj_mot (alfslDrase, alSAF, alWeek,num_week, alWHDAH, alMharh,date_in,date_to,add_hsah) VALUES (?,?,?,?,?,?,'','',?);"
            Dim comt = New OleDbCommand(StrInst, ConnModule.connT)
            comt.Parameters.AddWithValue("@alfslDrase", ListBox1.Text)
            comt.Parameters.AddWithValue("@alSAF", ListBox3.Text)
            comt.Parameters.AddWithValue("@alWeek", ListBox_Week.Text)
            comt.Parameters.AddWithValue("@num_week", ListBox_Week.SelectedValue)
            comt.Parameters.AddWithValue("@alWHDAH", ListBox_Whdah.Text)
            comt.Parameters.AddWithValue("@alMharh", Text_Mharh.Text)
            comt.Parameters.AddWithValue("@add_hsah", TextAdd_hsas.Text)
            If ConnModule.connT.State = ConnectionState.Closed Then
                ConnModule.connT.Open()
            End If
            comt.ExecuteNonQuery()
            ConnModule.connT.Close()
            MessageBox.Show("  تم الحفظ بنجاح   ", "تنبية ", MessageBoxButtons.OK)
            Lod_Twzia()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Sub UPDATE_table()
        Try
            Dim StrUpdet As String
            ' The parameters are added in marker order: the four SET values first, then the three
            ' WHERE keys.
            StrUpdet = "UPDATE  Twzia_mnhj_mot Set  alWHDAH=?,alMharh=?,num_week=?,add_hsah=? WHERE (((alWeek)=?) AND ((alSAF)=?) AND ((Twzia_mnhj_mot.alfslDrase)=?));"
            Dim comt = New OleDbCommand(StrUpdet, ConnModule.connT)
            comt.Parameters.AddWithValue("@alWHDAH", ListBox_Whdah.Text)
            comt.Parameters.AddWithValue("@alMharh", Text_Mharh.Text)
            comt.Parameters.AddWithValue("@num_week", ListBox_Week.SelectedValue)
            comt.Parameters.AddWithValue("@add_hsah", TextAdd_hsas.Text)
            comt.Parameters.AddWithValue("@alWeek", ListBox_Week.Text)
            comt.Parameters.AddWithValue("@alSAF", ListBox3.Text)
            comt.Parameters.AddWithValue("@alfslDrase", ListBox1.Text)
            If ConnModule.connT.State = ConnectionState.Closed Then
                ConnModule.connT.Open()
            End If
            comt.ExecuteNonQuery()
            ConnModule.connT.Close()
            MessageBox.Show("  تم التعديل بنجاح   ", "تنبية ", MessageBoxButtons.OK)
            Lod_Twzia()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Sub Lod_Whdah()
        Try
            Dim Fonenm As New DataTable
            ' DISTINCT covers both alWHDAH and MsLsL. A unit stored with two different MsLsL
            ' values therefore appears twice, once at each position in the MsLsL order. Blank unit
            ' names are excluded.
            Dim fonenmum = New OleDbDataAdapter("SELECT DISTINCT alWHDAH, Manhag_motawst.MsLsL FROM Manhag_motawst WHERE (((alSAF)=?)  AND ((alWHDAH)<>'')) ORDER BY MsLsL;", ConnModule.connStringT)
            fonenmum.SelectCommand.Parameters.AddWithValue("@alSAF", ListBox3.Text)
            fonenmum.Fill(Fonenm)
            fonenmum.Dispose()
            ' Rebinding changes the selected unit, which runs ListBox_Whdah_SelectedIndexChanged
            ' and so refreshes ListBox_Mharh for the new class.
            ListBox_Whdah.DataSource = Fonenm
            ListBox_Whdah.DisplayMember = "alWHDAH"
            ListBox_Whdah.ValueMember = "alWHDAH"
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The SELECT column order sets the grid column indexes: 0 Twzia_id, 1 num_week, 2 alfslDrase,
    ''' 3 alSAF, 4 alWeek, 5 date_in, 6 date_to, 7 alWHDAH, 8 alMharh, 9 add_hsah. Delet_Table,
    ''' Button3_Click and DataGridView1_Click read cells by these indexes, so reordering the columns
    ''' breaks them.
    ''' </summary>
    Sub Lod_Twzia()
        Try
            Dim Fonenm As New DataTable
            Dim fonenmum = New OleDbDataAdapter("SELECT Twzia_id, num_week,alfslDrase,alSAF,alWeek , date_in , date_to , alWHDAH  , alMharh,add_hsah  FROM Twzia_mnhj_mot WHERE (((Twzia_mnhj_mot.alSAF)=?) AND ((Twzia_mnhj_mot.alfslDrase)=?)) ORDER BY Twzia_mnhj_mot.num_week;", ConnModule.connStringT)
            fonenmum.SelectCommand.Parameters.AddWithValue("@alSAF", ListBox3.Text)
            fonenmum.SelectCommand.Parameters.AddWithValue("@alfslDrase", ListBox1.Text)
            fonenmum.Fill(Fonenm)
            fonenmum.Dispose()
            ' The grid is filled row by row rather than bound, so its rows are cleared and rebuilt
            ' on every reload.
            DataGridView1.Rows.Clear()
            For ii As Integer = 0 To Fonenm.Rows.Count - 1 Step 1
                DataGridView1.Rows.Add()
                DataGridView1.Item(0, ii).Value = Fonenm.Rows(ii).Item(0)
                DataGridView1.Item(1, ii).Value = Fonenm.Rows(ii).Item(1)
                DataGridView1.Item(2, ii).Value = Fonenm.Rows(ii).Item(2)
                DataGridView1.Item(3, ii).Value = Fonenm.Rows(ii).Item(3)
                DataGridView1.Item(4, ii).Value = Fonenm.Rows(ii).Item(4)
                DataGridView1.Item(5, ii).Value = Fonenm.Rows(ii).Item(5)
                DataGridView1.Item(6, ii).Value = Fonenm.Rows(ii).Item(6)
                DataGridView1.Item(7, ii).Value = Fonenm.Rows(ii).Item(7)
                DataGridView1.Item(8, ii).Value = Fonenm.Rows(ii).Item(8)
                DataGridView1.Item(9, ii).Value = Fonenm.Rows(ii).Item(9)

            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Sub Lod_SAF()
        Try
            Dim Fonenm As New DataTable
            ' Only classes whose Mrhalah equals the fixed literal are listed, ordered by MsLsL.
            Dim fonenmum = New OleDbDataAdapter("SELECT Tab_SAF.alsaf, Tab_SAF.MsLsL FROM Tab_SAF WHERE Mrhalah='متوسط' ORDER BY Tab_SAF.MsLsL;", ConnModule.connStringT)
            fonenmum.Fill(Fonenm)
            fonenmum.Dispose()
            ListBox3.DataSource = Fonenm
            ListBox3.DisplayMember = "alsaf"
            ListBox3.ValueMember = "alsaf"
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Sub Lod_week()
        Try
            Dim Fonenm As New DataTable
            ' The query has no ORDER BY, so weeks appear in the order the provider returns them.
            ' The value member num_week is what Isert_table and UPDATE_table store.
            Dim fonenmum = New OleDbDataAdapter("SELECT num_week,name_week FROM Tab_Week;", ConnModule.connStringT)
            fonenmum.Fill(Fonenm)
            fonenmum.Dispose()
            ListBox_Week.DataSource = Fonenm
            ListBox_Week.DisplayMember = "name_week"
            ListBox_Week.ValueMember = "num_week"
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Sub Lod_Mharh()
        Try
            Dim Fonenm As New DataTable
            ' Lists the topics for the current class and unit. Double-clicking one appends it to
            ' Text_Mharh.
            Dim fonenmum = New OleDbDataAdapter("SELECT alMharh FROM Manhag_motawst WHERE alSAF=? AND alWHDAH=? ORDER BY alMharh ;", ConnModule.connStringT)
            fonenmum.SelectCommand.Parameters.AddWithValue("@alSAF", ListBox3.Text)
            fonenmum.SelectCommand.Parameters.AddWithValue("@alWHDAH", ListBox_Whdah.Text)
            fonenmum.Fill(Fonenm)
            fonenmum.Dispose()
            ListBox_Mharh.DataSource = Fonenm
            ListBox_Mharh.DisplayMember = "alMharh"
            ListBox_Mharh.ValueMember = "alMharh"
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ListBox1 must already hold at least one item, because setting index 0 on an empty list
    ''' throws. It is set first because Lod_Twzia and the class-change handler filter on its text.
    ''' </summary>
    Private Sub XF_Twzi_mot_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ListBox1.SelectedIndex = 0
        Lod_SAF()
        Lod_Twzia()
        Lod_Whdah()
        Lod_week()
    End Sub

    Private Sub ListBox3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox3.SelectedIndexChanged
        Lod_Whdah()
        Lod_Twzia()
    End Sub

    Private Sub ListBox_Whdah_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox_Whdah.SelectedIndexChanged
        Lod_Mharh()
    End Sub
    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        Lod_Twzia()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Selects all columns for the current class and term, ordered by num_week, and passes the
        ' query to MyPrintReport with the Rep_Twzia.rdlc report name.
        Dim strsql As String = "SELECT * FROM Twzia_mnhj_mot WHERE (((Twzia_mnhj_mot.alSAF)='" & ListBox3.Text & "') AND ((Twzia_mnhj_mot.alfslDrase)='" & ListBox1.Text & "')) ORDER BY Twzia_mnhj_mot.num_week;"
        Call MyPrintReport(strsql, "Rep_Twzia.rdlc")
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' When ConnModule.Serch_Count_Table2 returns False for the class, term and week key, a new
        ' row is inserted; otherwise the existing rows with that key are updated. Both paths
        ' reload the grid inside the called method, then reload it again here and clear the
        ' editors.
        If ConnModule.Serch_Count_Table2("Select * FROM Twzia_mnhj_mot WHERE (((alSAF)='" & ListBox3.Text & "') AND ((alfslDrase)='" & ListBox1.Text & "') AND ((alWeek)='" & ListBox_Week.Text & "')); ") = False Then
            Isert_table()
            Call Lod_Twzia()
            Text_Mharh.Text = ""
            TextAdd_hsas.Text = ""
        Else
            Call UPDATE_table()
            Call Lod_Twzia()
            Text_Mharh.Text = ""
            TextAdd_hsas.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Copies the selected row back into the editors. The week is set before the two text boxes
    ''' because changing ListBox_Week clears them. Database nulls arrive as DBNull, whose ToString
    ''' is an empty string, so empty fields show as blank text.
    ''' </summary>
    Private Sub DataGridView1_Click(sender As Object, e As EventArgs) Handles DataGridView1.Click
        If DataGridView1.SelectedRows.Count = 0 Then Exit Sub
        Dim ty As Integer = DataGridView1.SelectedRows(0).Index
        ListBox1.Text = DataGridView1.Item(2, ty).Value.ToString
        ListBox3.Text = DataGridView1.Item(3, ty).Value.ToString
        ListBox_Week.Text = DataGridView1.Item(4, ty).Value.ToString
        ListBox_Whdah.Text = DataGridView1.Item(7, ty).Value.ToString
        Text_Mharh.Text = DataGridView1.Item(8, ty).Value.ToString
        TextAdd_hsas.Text = DataGridView1.Item(9, ty).Value.ToString
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim date_in As Date
        Dim date_to As Date
        ' The formatted string is converted back to a Date, so only the day part is kept. Under
        ' Option Strict Off this parse uses the current culture.
        date_in = DateTimePicker1.Value.ToString("yyyy/MM/dd")
        date_to = DateTimePicker2.Value.ToString("yyyy/MM/dd")
        Dim Strcom As String = ""
        Try
            Dim Fonenm As New DataTable
            ' Reads the row ids in num_week order. The dates are then assigned in that order: with
            ' picker days D and E, the first row gets D and E, the second D+7 and E+7, the third
            ' D+14 and E+14, and so on.
            Dim fonenmum = New OleDbDataAdapter("SELECT Twzia_id,date_in,date_to FROM Twzia_mnhj_mot  WHERE (((Twzia_mnhj_mot.alSAF)=?) AND ((Twzia_mnhj_mot.alfslDrase)=?)) ORDER BY Twzia_mnhj_mot.num_week;", ConnModule.connStringT)
            fonenmum.SelectCommand.Parameters.AddWithValue("@alSAF", ListBox3.Text)
            fonenmum.SelectCommand.Parameters.AddWithValue("@alfslDrase", ListBox1.Text)
            fonenmum.Fill(Fonenm)
            fonenmum.Dispose()
            For ii As Integer = 0 To Fonenm.Rows.Count - 1 Step 1
                Strcom = "UPDATE  Twzia_mnhj_mot SET  date_in=?,date_to=? WHERE (((Twzia_id)=?));"
                Dim comt = New OleDbCommand(Strcom, ConnModule.connT)
                ' In "yyyy/MM/dd" the slash is replaced by the culture's date separator, so the
                ' stored text follows the machine's date settings.
                comt.Parameters.AddWithValue("@date_in", date_in.ToString("yyyy/MM/dd"))
                comt.Parameters.AddWithValue("@date_to", date_to.ToString("yyyy/MM/dd"))
                comt.Parameters.AddWithValue("@Twzia_id", Fonenm.Rows(ii).Item(0))
                If ConnModule.connT.State = ConnectionState.Closed Then
                    ConnModule.connT.Open()
                End If
                comt.ExecuteNonQuery()
                date_in = date_in.AddDays(7)
                date_to = date_to.AddDays(7)
            Next ii
            ' connT stays open across the whole loop and is closed once at the end. If any update
            ' fails, the remaining rows keep their old dates.
            ConnModule.connT.Close()
            MessageBox.Show("  تم بنجاح توزيع التواريخ على الاسابيع  ", "تنبية ", MessageBoxButtons.OK)
            Lod_Twzia()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the two picker dates to every row that shares the selected grid row's week, class and
    ''' term. With no selected row, SelectedRows(0) throws, and the catch shows the message.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Try
            Dim StrUpdet As String
            StrUpdet = "UPDATE  Twzia_mnhj_mot SET  date_in=?,date_to=? WHERE (((alWeek)=?) AND ((Twzia_mnhj_mot.alSAF)=?) AND ((Twzia_mnhj_mot.alfslDrase)=?));"
            Dim comt = New OleDbCommand(StrUpdet, ConnModule.connT)
            comt.Parameters.AddWithValue("@date_in", DateTimePicker1.Value.ToString("yyyy/MM/dd"))
            comt.Parameters.AddWithValue("@date_to", DateTimePicker2.Value.ToString("yyyy/MM/dd"))
            comt.Parameters.AddWithValue("@alWeek", Convert.ToString(DataGridView1.Item(4, DataGridView1.SelectedRows(0).Index).Value))
            comt.Parameters.AddWithValue("@alSAF", ListBox3.Text)
            comt.Parameters.AddWithValue("@alfslDrase", ListBox1.Text)
            If ConnModule.connT.State = ConnectionState.Closed Then
                ConnModule.connT.Open()
            End If
            comt.ExecuteNonQuery()
            ConnModule.connT.Close()
            MessageBox.Show("  تم التعديل بنجاح   ", "تنبية ", MessageBoxButtons.OK)
            Lod_Twzia()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Delet_Table already reloads the grid after a successful delete. This second reload also runs
    ''' when the user cancels or nothing is selected.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Call Delet_Table()
        Call Lod_Twzia()
    End Sub

    Private Sub ListBox_Week_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox_Week.SelectedIndexChanged
        ' Clears the editors when the week changes, so text typed for one week is not saved under
        ' another.
        Text_Mharh.Text = ""
        TextAdd_hsas.Text = ""
    End Sub

    Private Sub ListBox_Mharh_DoubleClick(sender As Object, e As EventArgs) Handles ListBox_Mharh.DoubleClick
        ' Each double-click adds the chosen topic plus a CRLF, so several topics build a
        ' multi-line text that is stored in alMharh.
        Text_Mharh.Text += ListBox_Mharh.Text & vbCrLf
    End Sub
End Class
