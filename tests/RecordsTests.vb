Imports System.IO
Imports Mivatra

<Collection("UI")>
Public Class RecordsTests
    ''' <summary>
    ''' Flattens each row of a query on Elnetra to its values joined with "|"; a NULL column becomes
    ''' an empty piece, so a row with only its first and last of four columns set reads "2|||40".
    ''' </summary>
    Private Shared Function Rows(ByVal sql As String) As IEnumerable(Of String)
        Return Query("Elnetra", sql).Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray))
    End Function

    <Fact>
    Public Sub EachButtonOfTheRecordsPageOpensItsForm()
        FreshDatabases()
        Dim main As Dev_Form1 = Global.Mivatra.My.MyProject.Forms.Dev_Form1
        main.Show()
        Try
            Dim said As New List(Of String)
            ' Clicks are made one at a time inside Dialogs, so the collected titles follow the
            ' order of this array; the shared Dev_Form1 instance is closed in Finally so later
            ' tests start without it.
            For Each item In {main.BarButtonItem14, main.BarButtonItem6, main.BarButtonItem7, main.BarButtonItem8,
                              main.BarButtonItem9, main.BarButtonItem10, main.BarButtonItem11, main.BarButtonItem12}
                said.AddRange(Dialogs(Sub() item.PerformClick()))
            Next
            ' Only the forms' titles: a load that failed would have shown its message too.
            Assert.Equal({"سجلات متابعة الطلاب", "سجل الطلاب الموهوبين", "سجل الحالات المرضية للطلاب", "سجل العهدة الرياضية",
                          "سجل المصروفات", "سجل الوارد العام", "سجل الصادر العام", "طباعة أغلفة للسجلات"}, said)
        Finally
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub RegisterAddsEditsAndDeletesRows()
        FreshDatabases()
        ' The two seeded rows take ohad_id 1 and 2, so ORDER BY ohad_id below lists them before
        ' the row added through the form.
        Query("Elnetra", "INSERT INTO Tab_sgl_ohad (alsnf, aadd) VALUES ('شبكة', 2), ('صافرة', 4);")
        Dim f As New XF_Sgl_Ohad
        f.Show()
        Try
            Dim grid As DataGridView = f.DataGridView1
            ' The item is picked from the shipped list.
            f.DataGridView2.CurrentCell = f.DataGridView2.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = "كرة قدم").Cells(0)
            f.Button4.PerformClick()
            grid.CurrentRow.Cells("Column2").Value = 10
            grid.Rows(0).Cells("Column6").Value = "ممزقة"
            Assert.Equal({"تم حفظ البيانات بنجاح "}, Dialogs(Sub() f.Button2.PerformClick()))
            ' Row 1 is the second seeded row; after Button3 it is gone from both the table and the
            ' grid, leaving the first seeded row with its note and the new row with count 10.
            grid.CurrentCell = grid.Rows(1).Cells(0)
            Assert.Equal({"تم حفظ البيانات بنجاح "}, Dialogs(Sub() f.Button3.PerformClick()))
            Assert.Equal({"شبكة|2|ممزقة", "كرة قدم|10|"}, Rows("SELECT alsnf, aadd, comunt FROM Tab_sgl_ohad ORDER BY ohad_id;"))
            Assert.Equal(2, grid.Rows.Count)
        Finally
            f.Close()
        End Try
        ' On a fresh database XF_Sgl_MsrooF is still expected to fill DataGridView2 on load; Using
        ' disposes it even when the assertion fails.
        Using m As New XF_Sgl_MsrooF
            m.Show()
            Assert.NotEmpty(m.DataGridView2.Rows)
        End Using
    End Sub

    <Fact>
    Public Sub TickedBoxIsSavedAndShownTicked()
        FreshDatabases()
        Dim f As New XF_Sgl_WaRd
        f.Show()
        Try
            f.Button1.PerformClick()
            f.DataGridView1.CurrentRow.Cells("Column2").Value = "تعميم"
            ' Column8 is ticked; the stored flag is read back as the text True, then the reloaded
            ' grid's FormattedValue must be the Boolean True.
            f.DataGridView1.CurrentRow.Cells("Column8").Value = True
            Dialogs(Sub() f.Button2.PerformClick())
            Assert.Equal({"تعميم|True"}, Rows("SELECT sub_tamim, mhim_tamim FROM Tab_sgl_WRD;"))
            ' Reloaded, the box shows the saved flag.
            Assert.Equal(True, f.DataGridView1.Rows(0).Cells("Column8").FormattedValue)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub MarksAreSavedByStudent()
        FreshDatabases()
        ' Two students are in the first class and one in the second; student 1 already has marks 5
        ' and 6, and student 2 has none.
        Query("Elnetra", "INSERT INTO st_student (student_id, student_Name, SAF, fsl) VALUES ('1', 'أحمد', 'الأول', '1'), ('2', 'خالد', 'الأول', '1'), ('3', 'سعد', 'الثاني', '1');")
        Query("Elnetra", "INSERT INTO Tab_EKTBAR (student_id, MoWdbh_1, Moshrkh_1) VALUES ('1', 5, 6);")
        Dim f As New XF_Sgl_Motabah
        f.Show()
        Try
            Dim grid As DataGridView = f.DataGridView1
            ' Only the first class's students are listed until another row of DataGridView2 is
            ' picked.
            Assert.Equal({"أحمد", "خالد"}, grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("Column2").Value))
            grid.Rows(0).Cells("Column3").Value = 9
            grid.Rows(1).Cells("Column12").Value = 40
            Assert.Equal({"تم حفظ البيانات بنجاح "}, Dialogs(Sub() f.Button1.PerformClick()))
            ' Editing one mark keeps the other stored mark of student 1 (9 replaces 5, 6 stays),
            ' while student 2 gets a new row holding only the edited column, its other columns
            ' reading empty.
            Assert.Equal({"1|9|6|", "2|||40"}, Rows("SELECT student_id, MoWdbh_1, Moshrkh_1, Ektibar_finl_fasl_2 FROM Tab_EKTBAR ORDER BY student_id;"))
            ' Another class shows its own students.
            f.DataGridView2.CurrentCell = f.DataGridView2.Rows(1).Cells(0)
            Assert.Equal("سعد", grid.Rows(0).Cells("Column2").Value)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TalentRowTakesAStudentAndAFieldAddedThroughAddMgal()
        FreshDatabases()
        Query("Elnetra", "INSERT INTO st_student (student_id, student_Name, SAF, fsl) VALUES ('7', 'ماجد', 'الأول', '2');")
        Dim f As New XF_Sgl_MoHbah
        f.Show()
        Try
            ' A field added while XF_Sgl_MoHbah_Add_mgal is open shows once it closes.
            Dim said As List(Of String) = Dialogs(Sub() f.Button6.PerformClick(),
                Sub(d) Query("Elnetra", "INSERT INTO Teams_NshaT_Nooa (noaNshT) VALUES ('الرسم');"))
            Assert.Equal({"إضافة مجال موهبة"}, said)
            Assert.Equal("الرسم", f.DataGridView3.Rows(0).Cells(0).Value)
            ' The student starts a new row; the field then fills that same unsaved row.
            f.Button4.PerformClick()
            f.Button5.PerformClick()
            Dialogs(Sub() f.Button2.PerformClick())
            ' The saved row carries the student's id, class and section from st_student with the
            ' field picked from DataGridView3.
            Assert.Equal({"7|الأول|2|الرسم"}, Rows("SELECT سجل_الطالب, الصف, الفصل, مجال_الموهبة FROM ج_موهبة;"))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub StageFourTwinsReadTheStageFourStudents()
        FreshDatabases()
        Query("Elnetra", "INSERT INTO st_student (student_id, student_Name, SAF, fsl) VALUES ('1', 'أحمد', 'الأول', '1');")
        Query("Elnetra", "INSERT INTO st_student_Mgr (student_id, student_Name, SAF, fsl) VALUES ('9', 'فهد', 'مسار', '3');")
        ' Each form is expected to list only the class seeded into st_student_Mgr, never the one
        ' in st_student.
        For Each f As Form In {New XF_Sgl_Motabah_Mgr, New XF_Sgl_MoHbah_Mgr, New XF_Sgl_HalatMrdi_Mgr}
            f.Show()
            Try
                ' The grid is found by name because f is typed as Form.
                Dim list As DataGridView = CType(f.Controls("DataGridView2"), DataGridView)
                Assert.Equal({"مسار"}, list.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("الصف").Value))
            Finally
                f.Close()
            End Try
        Next
    End Sub

    <Fact>
    Public Sub CoverShowsItsTitlesImageAndHeader()
        ' The image is written inside the fresh working directory, so each run gets its own file.
        Dim img As String = Path.Combine(FreshDatabases(), "cover.png")
        Using b As New Bitmap(4, 4)
            b.Save(img)
        End Using
        Tab_Hom_Lod()
        Dim f As New XF_Sgl_GlAF
        f.Show()
        Try
            f.TextSub1.Text = "سجل العهدة"
            f.TextSub2.Text = "الفصل الأول"
            f.Img_Select(img)
            Dim text As String = ""
            Dialogs(Sub() f.Button2.PerformClick(), Sub(d) text = CType(d, F_Print_GLAF).ReportViewer1.ReportText)
            Assert.Contains("sub1 = سجل العهدة", text)
            Assert.Contains("sub2 = الفصل الأول", text)
            Assert.Contains("P_School = اسم المدرسة", text)
            ' The text must name the image parameter with the exact path given to Img_Select, and
            ' no parameter may be left without a value.
            Assert.Contains("Image Img_1 = " & img & " (shown)", text)
            Assert.DoesNotContain("(no value set)", text)
        Finally
            f.Close()
        End Try
    End Sub
End Class
