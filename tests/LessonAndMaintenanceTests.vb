Imports System.IO
Imports Mivatra

''' <summary>
''' Tests in one xUnit collection run one after another, which keeps forms and databases from being
''' shared across tests at the same time.
''' </summary>
<Collection("UI")>
Public Class LessonAndMaintenanceTests
    <Fact>
    Public Sub ListItemIsAppendedToALessonFieldThroughLodMyLiset()
        FreshDatabases()
        Dim lists As XF_MyLiset = Global.Mivatra.My.MyProject.Forms.XF_MyLiset
        Dim lesson As XF_THDEER = Global.Mivatra.My.MyProject.Forms.XF_THDEER
        Try
            ' Two items added to the tools list with إضافة, each typed into its row.
            lists.Show()
            ' Index 0 selects the list whose items are stored in TH_Tools.
            lists.ListBox_Liset.SelectedIndex = 0
            For Each item As String In {"أقماع", "صافرة"}
                ' Each Add makes the new row current, so the cell typed into below belongs to that
                ' row.
                lists.Button_Add.PerformClick()
                lists.DataGridView1.CurrentRow.Cells(1).Value = item
            Next
            Dialogs(Sub() lists.Button_Save.PerformClick())
            Assert.Equal({"أقماع", "صافرة"}, lists.ListBox1.Items.Cast(Of String))
            Assert.Equal(2, lists.DataGridView1.Rows.Count)
            lists.Close()
            lesson.Show()
            lesson.Text_Tools_th.Text = "كرات"
            ' Btn_Tools_th opens XF_MyLiset as a dialog; the callback picks an item and confirms
            ' with OK.
            Dim said As List(Of String) = Dialogs(Sub() lesson.Btn_Tools_th.PerformClick(),
                Sub(d)
                    Dim picker As XF_MyLiset = CType(d, XF_MyLiset)
                    picker.ListBox1.SelectedItem = "أقماع"
                    picker.Button_Ok.PerformClick()
                End Sub)
            Assert.Equal({"القوائم"}, said)
            ' The picked item is appended after the text already in the field, separated by a
            ' space.
            Assert.Equal("كرات أقماع", lesson.Text_Tools_th.Text)
            lesson.Text_Mharh.Text = "التمرير"
            Dialogs(Sub() lesson.Button_Add.PerformClick())
            Dim saved As DataTable = Query("THD", "SELECT Tools_th FROM THDEER")
            Assert.Equal("كرات أقماع", saved.Rows(0)("Tools_th"))
            ' The lesson form's grid shows the one saved lesson.
            Assert.Equal(1, lesson.DataGridView1.Rows.Count)
            lesson.Close()

            ' Deleting every item leaves the list empty, with no error.
            lists = Global.Mivatra.My.MyProject.Forms.XF_MyLiset
            lists.Show()
            For k = 1 To 2
                ' Row 0 is picked each time, since the earlier delete moved the remaining item up
                ' to row 0.
                lists.DataGridView1.CurrentCell = lists.DataGridView1(1, 0)
                Assert.Equal({"تم حفظ البيانات بنجاح "}, Dialogs(Sub() lists.Button_Delete.PerformClick()))
            Next
            Assert.Equal(0, lists.DataGridView1.Rows.Count)
            ' Deleting the last item also empties ListBox1 without an error.
            Assert.Empty(lists.ListBox1.Items)
            Assert.Equal(0, Query("THD", "SELECT * FROM TH_Tools").Rows.Count)
        Finally
            ' Closing forms that are already closed is harmless, so both are closed whatever point
            ' the test reached.
            lesson.Close()
            lists.Close()
        End Try
    End Sub

    <Fact>
    Public Sub EveryGradeOffersUnitsAndTheirSkills()
        FreshDatabases()
        For Each f As Form In {Global.Mivatra.My.MyProject.Forms.XF_Twzi_ebt, Global.Mivatra.My.MyProject.Forms.XF_Twzi_mot}
            Dim c As Func(Of String, ListBox) = Function(name) CType(f.Controls.Find(name, True).Single(), ListBox)
            f.Show()
            Try
                Assert.NotEmpty(c("ListBox3").Items)
                ' The grade items are copied first, because picking a grade may rebind the lists
                ' while they are being enumerated.
                For Each grade As DataRowView In c("ListBox3").Items.Cast(Of DataRowView).ToList()
                    c("ListBox3").Text = CStr(grade("alsaf"))
                    Assert.NotEmpty(c("ListBox_Whdah").Items)
                    c("ListBox_Whdah").SelectedIndex = 0
                    Assert.Equal(2, c("ListBox_Mharh").Items.Count)
                Next
            Finally
                f.Close()
            End Try
        Next
        ' Stage 4 has no grades: its units and their skills.
        Dim mg As New XF_THDEER_Mg
        mg.Show()
        Try
            Assert.NotEmpty(mg.ListBox_Whdah.Items)
            mg.ListBox_Whdah.SelectedIndex = 0
            Assert.Equal(2, mg.ListBox_Mharh.Items.Count)
        Finally
            mg.Close()
        End Try
    End Sub

    <Fact>
    Public Sub AWeekOfStageFourIsSavedAndSavedAgainInPlace()
        FreshDatabases()
        Dim f As XF_Twzi_MnHg_Mgrr = Global.Mivatra.My.MyProject.Forms.XF_Twzi_MnHg_Mgrr
        f.Show()
        Try
            ' With no week picked, delete only reports that a record must be chosen.
            Assert.Equal({"يجب تحديد السجل المراد حذفه"}, Dialogs(Sub() f.Button5.PerformClick()))
            f.ComboBox_SAF.Text = "الأول ثانوي"
            f.ListBox_Week.SelectedIndex = 1
            f.Text_W1.Text = "كرة اليد"
            f.Text_M1.Text = "التمرير"
            f.Text_W2.Text = "الجمباز"
            ' Assert.Contains is used because the save may show other messages as well.
            Assert.Contains("تم حفظ البيانات بنجاح ", Dialogs(Sub() f.Button6.PerformClick()))
            ' Saving empties the slots; the same week saved again replaces its row.
            f.Text_W1.Text = "كرة اليد"
            f.Text_M1.Text = "التصويب"
            Dialogs(Sub() f.Button6.PerformClick())
            Dim rows As DataTable = Query("THD", "SELECT MsLsL, alWeek, alWHDAH, alMharh, alWHDAH2, alSAF FROM Twzia_mnhj_Mg")
            Assert.Equal(1, rows.Rows.Count)
            ' MsLsL is the week number, index 1 + 1 = 2, and alWHDAH2 is empty because the second
            ' slot was not refilled before the second save.
            Assert.Equal({"2", "الأسبوع الثاني", "كرة اليد", "التصويب", "", "الأول ثانوي"}, rows.Rows(0).ItemArray.Select(Function(v) v.ToString()))
            Assert.Equal(1, f.DataGridView1.Rows.Count)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub BackupHoldsTheThreeDatabasesStampedWithTheDate()
        Dim dir As String = FreshDatabases()
        Dim folder As String = Directory.CreateDirectory(Path.Combine(dir, "bak")).FullName
        Using f As New XF_Bakup
            ' Dialogs catches whatever message the backup shows.
            Dialogs(Sub() f.Bakup(folder))
        End Using
        Dim stamp As String = Date.Today.ToString("yyyy-MM-dd")
        ' Each database is copied to name_yyyy-MM-dd.mdb; sorting ignores case, because doree and
        ' Elnetra differ only in the case of their first letters.
        Assert.Equal({"doree_" & stamp & ".mdb", "Elnetra_" & stamp & ".mdb", "THD_" & stamp & ".mdb"},
                     Directory.GetFiles(folder).Select(Function(p) Path.GetFileName(p)).OrderBy(Function(n) n, StringComparer.OrdinalIgnoreCase))
    End Sub

    <Fact>
    Public Sub TickedDataIsEmptiedOnlyAfterYes()
        FreshDatabases()
        Query("Elnetra", "INSERT INTO st_student (student_id, student_Name) VALUES ('1', 'طالب')")
        Query("doree", "INSERT INTO Tab_teams (name_teams) VALUES ('فريق')")
        Using f As New XF_Edad_Data
            f.Show()
            ' Only the first box is ticked, so only its data may be emptied.
            f.CheckBox1.Checked = True
            ' The test's closing of the question answers No.
            Dialogs(Sub() f.Button1.PerformClick())
            Assert.Equal(1, Query("Elnetra", "SELECT * FROM st_student").Rows.Count)
            ' Edad_Data empties the ticked data directly, with no question.
            Dialogs(Sub() f.Edad_Data())
            Assert.Equal(0, Query("Elnetra", "SELECT * FROM st_student").Rows.Count)
            ' Team data is unticked and keeps its row.
            Assert.Equal(1, Query("doree", "SELECT * FROM Tab_teams").Rows.Count)
        End Using
    End Sub
End Class
