' Keeps one grade's weekly curriculum plan in Twzia_mnhj_Mg. The user drafts a week in the five
' pairs of boxes Text_W1..Text_W5 and Text_M1..Text_M5 by double-clicking lessons, then saves it;
' clicking a grid row loads it back into those boxes. ComboBox_SAF's text picks the grade for
' loading, saving, dating and printing. DataGridView1_Click and Button3 read cells by position, so
' the column order set in Lod_Twzia is part of the contract. Dates are written afterwards, for
' every week at once or for the current row.
Imports System.Data.OleDb
Public Class XF_Twzi_MnHg_Mgrr
    ' Stage 4: what XF_Twzi_ebt does, on Twzia_mnhj_Mg. That table has no term and holds up to
    ' five units (alWHDAH..alWHDAH5) with their lessons (alMharh..alMharh5) a week, the week's
    ' order in MsLsL. Units and lessons come from T_mmhrat_mg; the grade is typed, or picked
    ' among those already distributed.

    Public Sub Lod_Twzia()
        ' Twzia_id comes first so it can be hidden and read as cell 0; the week is cell 1, the
        ' dates cells 2 and 3, and unit i with its lessons cells 2+2i and 3+2i.
        Lod_Register(DataGridView1, "SELECT Twzia_id, alWeek AS [الاسبوع], date_in AS [من], date_to AS [الى], alWHDAH AS [الوحدة], alMharh AS [الدرس], alWHDAH2 AS [الوحدة 2], alMharh2 AS [الدرس 2], alWHDAH3 AS [الوحدة 3], alMharh3 AS [الدرس 3], alWHDAH4 AS [الوحدة 4], alMharh4 AS [الدرس 4], alWHDAH5 AS [الوحدة 5], alMharh5 AS [الدرس 5] FROM Twzia_mnhj_Mg WHERE alSAF=? ORDER BY MsLsL;", connStringT, ComboBox_SAF.Text)
        If DataGridView1.Columns.Count > 0 Then DataGridView1.Columns(0).Visible = False
    End Sub

    ''' <summary>
    ''' Saves the week's five units and lessons into the row of this grade and week, or a new
    ''' one; the dates start empty, as in XF_Twzi_ebt.
    ''' </summary>
    Public Sub Save_Week()
        Try
            Dim dtH As New DataTable
            ' The row is found by grade and the week's displayed text. Finding it chooses UPDATE
            ' over the INSERT below; if more than one row matches, the UPDATE changes all of them.
            Dim daH As New OleDbDataAdapter("SELECT Twzia_id FROM Twzia_mnhj_Mg WHERE alSAF=? AND alWeek=?;", connStringT)
            daH.SelectCommand.Parameters.AddWithValue("@alSAF", ComboBox_SAF.Text)
            daH.SelectCommand.Parameters.AddWithValue("@alWeek", ListBox_Week.Text)
            daH.Fill(dtH)
            daH.Dispose()
            ' The dates go in as empty text and are filled later through Twzia_Date; there are 13
            ' placeholders.
            Dim Str_Sql As String = "INSERT INTO Twzia_mnhj_Mg (MsLsL, alWHDAH, alMharh, alWHDAH2, alMharh2, alWHDAH3, alMharh3, alWHDAH4, alMharh4, alWHDAH5, alMharh5, alSAF, alWeek, date_in, date_to) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,'','');"
            If dtH.Rows.Count > 0 Then
                Str_Sql = "UPDATE Twzia_mnhj_Mg SET MsLsL=?, alWHDAH=?, alMharh=?, alWHDAH2=?, alMharh2=?, alWHDAH3=?, alMharh3=?, alWHDAH4=?, alMharh4=?, alWHDAH5=?, alMharh5=? WHERE alSAF=? AND alWeek=?;"
            End If
            ' Both statements take the same values in the same order.
            Dim CMD As New OleDbCommand(Str_Sql, connT)
            ' OleDb binds ? placeholders by position and ignores these names. MsLsL takes the week
            ' list's SelectedValue, while alWeek takes its shown text.
            CMD.Parameters.AddWithValue("@MsLsL", ListBox_Week.SelectedValue)
            For i = 1 To 5
                ' Each pass adds a unit and its lessons, giving W1, M1 … W5, M5, which is the
                ' order of the column lists.
                CMD.Parameters.AddWithValue("@alWHDAH", Controls("Text_W" & i).Text)
                CMD.Parameters.AddWithValue("@alMharh", Controls("Text_M" & i).Text)
            Next
            CMD.Parameters.AddWithValue("@alSAF", ComboBox_SAF.Text)
            CMD.Parameters.AddWithValue("@alWeek", ListBox_Week.Text)
            ' On failure the Catch closes connT as well, so the next call finds it closed and
            ' opens it again.
            If connT.State = ConnectionState.Closed Then connT.Open()
            CMD.ExecuteNonQuery()
            connT.Close()
            MessageBox.Show("تم حفظ البيانات بنجاح ", "تنبية ", MessageBoxButtons.OK)
            Lod_Twzia()
        Catch ex As Exception
            connT.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Dates are stored as text formatted year/month/day. Errors are not caught here and reach the
    ''' caller's Try.
    ''' </summary>
    Sub Twzia_Date(ByVal id As Object, ByVal date_in As Date, ByVal date_to As Date)
        Dim CMD As New OleDbCommand("UPDATE Twzia_mnhj_Mg SET date_in=?, date_to=? WHERE Twzia_id=?;", connT)
        CMD.Parameters.AddWithValue("@date_in", date_in.ToString("yyyy/MM/dd"))
        CMD.Parameters.AddWithValue("@date_to", date_to.ToString("yyyy/MM/dd"))
        CMD.Parameters.AddWithValue("@Twzia_id", id)
        If connT.State = ConnectionState.Closed Then connT.Open()
        CMD.ExecuteNonQuery()
        connT.Close()
    End Sub

    Sub Clear_Week()
        ' Empties all ten slot boxes, both units and lessons.
        For i = 1 To 5
            Controls("Text_W" & i).Text = ""
            Controls("Text_M" & i).Text = ""
        Next
    End Sub

    Private Sub XF_Twzi_MnHg_Mgrr_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        THD_List(ListBox_Week, "SELECT num_week, name_week FROM Tab_Week ORDER BY num_week;")
        THD_List(ListBox_Whdah, "SELECT DISTINCT Al_WHdah FROM T_mmhrat_mg WHERE Al_WHdah<>'';")
        ' The grade list offers only grades that already have rows; a new grade is typed.
        THD_List(ComboBox_SAF, "SELECT DISTINCT alSAF FROM Twzia_mnhj_Mg WHERE alSAF<>'';")
        Lod_Twzia()
    End Sub

    Private Sub ComboBox_SAF_TextChanged(sender As Object, e As EventArgs) Handles ComboBox_SAF.TextChanged
        ' TextChanged fires on each keystroke, so typing a grade reloads the grid for every
        ' partial text.
        Lod_Twzia()
    End Sub

    Private Sub ListBox_Whdah_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox_Whdah.SelectedIndexChanged
        THD_List(ListBox_Mharh, "SELECT MHaRah FROM T_mmhrat_mg WHERE Al_WHdah=? ORDER BY MHaRah;", ListBox_Whdah.Text)
    End Sub

    Private Sub ListBox_Week_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox_Week.SelectedIndexChanged
        ' Changing the week discards the units and lessons being drafted.
        Clear_Week()
    End Sub

    Private Sub ListBox_Mharh_DoubleClick(sender As Object, e As EventArgs) Handles ListBox_Mharh.DoubleClick
        ' The lesson goes, on its own line, to the slot of its unit, or to the first empty slot.
        For i = 1 To 5
            ' For example, with Text_W1 "A" and Text_W2 empty, a lesson of unit "B" goes to slot 2
            ' and a later lesson of "A" is appended to slot 1. If all five slots hold other units,
            ' nothing is added.
            If Controls("Text_W" & i).Text = "" Or Controls("Text_W" & i).Text = ListBox_Whdah.Text Then
                Controls("Text_W" & i).Text = ListBox_Whdah.Text
                Controls("Text_M" & i).Text += ListBox_Mharh.Text + vbCrLf
                Exit For
            End If
        Next
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Save_Week catches its own errors, so the draft is cleared even when saving failed.
        Save_Week()
        Clear_Week()
    End Sub

    Private Sub DataGridView1_Click(sender As Object, e As EventArgs) Handles DataGridView1.Click
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        Dim kk As DataGridViewRow = DataGridView1.CurrentRow
        ' The week first: setting it empties the slots, which are filled after.
        ListBox_Week.Text = kk.Cells(1).Value & ""
        For i = 1 To 5
            ' For example, i = 1 reads cells 4 and 5, and i = 5 reads cells 12 and 13.
            Controls("Text_W" & i).Text = kk.Cells(2 + 2 * i).Value & ""
            Controls("Text_M" & i).Text = kk.Cells(3 + 2 * i).Value & ""
        Next
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If DataGridView1.SelectedRows.Count = 0 Then
            MessageBox.Show("يجب تحديد السجل المراد حذفه", "تنبية", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
            Exit Sub
        End If
        If MessageBox.Show("هل أنت متأكد أنك تريد حذف السجل الحالي   ", "تنبية !", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
            ' This runs only after the user confirms with Yes.
            Delete_Register(DataGridView1, "Twzia_mnhj_Mg", "Twzia_id", connT)
            Lod_Twzia()
        End If
    End Sub

    ''' <summary>
    ''' Gives the weeks, in MsLsL order, the picked Sunday and Thursday, each week 7 days after
    ''' the one before.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Dim dtH As New DataTable
            Dim daH As New OleDbDataAdapter("SELECT Twzia_id FROM Twzia_mnhj_Mg WHERE alSAF=? ORDER BY MsLsL;", connStringT)
            daH.SelectCommand.Parameters.AddWithValue("@alSAF", ComboBox_SAF.Text)
            daH.Fill(dtH)
            daH.Dispose()
            ' Dates follow row order, not week numbers: the third row (i = 2) gets both picked
            ' dates plus 14 days, even if a week number is skipped.
            For i = 0 To dtH.Rows.Count - 1
                Twzia_Date(dtH.Rows(i)(0), DateTimePicker1.Value.Date.AddDays(7 * i), DateTimePicker2.Value.Date.AddDays(7 * i))
            Next
            MessageBox.Show("  تم بنجاح توزيع التواريخ على الاسابيع  ", "تنبية ", MessageBoxButtons.OK)
            Lod_Twzia()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        Try
            ' Cell 0 is the hidden Twzia_id, so only the current week's dates change.
            Twzia_Date(DataGridView1.CurrentRow.Cells(0).Value, DateTimePicker1.Value.Date, DateTimePicker2.Value.Date)
            MessageBox.Show("  تم التعديل بنجاح   ", "تنبية ", MessageBoxButtons.OK)
            Lod_Twzia()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        F_Printer.Close()
        ' Rep_Dataset is emptied first so rows of an earlier report don't mix with this grade's.
        Rep_Dataset.Rows.Clear()
        Try
            ' MsLsL is also returned as num_week next to all the table's columns.
            Dim daH As New OleDbDataAdapter("SELECT Twzia_mnhj_Mg.*, MsLsL AS num_week FROM Twzia_mnhj_Mg WHERE alSAF=? ORDER BY MsLsL;", connStringT)
            daH.SelectCommand.Parameters.AddWithValue("@alSAF", ComboBox_SAF.Text)
            daH.Fill(Rep_Dataset)
            daH.Dispose()
            ' Rep_Twzia.rdlc has one unit and one lessons column, so the week's five are joined.
            For Each row As DataRow In Rep_Dataset.Rows
                For i = 2 To 5
                    ' A slot with an empty unit is skipped along with its lessons. For example,
                    ' units "A", "", "C" become "A - C", and the lessons of slots 1 and 3 are
                    ' joined by a line break.
                    If row("alWHDAH" & i) & "" = "" Then Continue For
                    row("alWHDAH") = row("alWHDAH") & " - " & row("alWHDAH" & i)
                    row("alMharh") = row("alMharh") & vbCrLf & row("alMharh" & i)
                Next
            Next
            Report_V = "Rep_Twzia.rdlc"
            F_Printer.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
