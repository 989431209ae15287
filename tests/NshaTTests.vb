Imports System.IO
Imports Mivatra

''' <summary>The plan registers and the internal-activity forms.</summary>
<Collection("UI")>
Public Class NshaTTests
    ''' <summary>
    ''' This is the save message shared by the tests below.
    ''' </summary>
    Private Const Saved As String = "تم حفظ البيانات بنجاح "

    Private Sub Seed(ByVal sql As String)
        Query("Elnetra", sql)
    End Sub

    ''' <summary>Runs the print and returns what F_Printer's viewer showed.</summary>
    Private Function Printed(ByVal print As Action) As String
        Dim shown As String = Nothing
        ' The callback runs when the printer form appears and captures the viewer's text; NotNull
        ' fails the test if no printer form was shown.
        Dialogs(print, Sub(f) shown = CType(f, F_Printer).ReportViewer1.ReportText)
        Assert.NotNull(shown)
        Return shown
    End Function

    <Fact>
    Public Sub KoTARegistersKeepEachTermsRows()
        FreshDatabases()
        Dim f1 As New XF_KoTA_F1, f2 As New XF_KoTA_F2
        f1.Show()
        f2.Show()
        Try
            ' Both forms are driven through the same controls.
            For Each f As XF_KoTA_F1 In {f1, f2}
                ' Two rows added with إضافة, each typed into.
                For Each prog As String In {f.Text, "مسابقة"}
                    f.Button3.PerformClick()
                    f.DataGridView1.CurrentRow.Cells(0).Value = prog
                Next
                Assert.Contains(Saved, Dialogs(Sub() f.Button1.PerformClick()))
                Assert.Equal({f.Text, "مسابقة"}, f.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(g) CStr(g.Cells(0).Value)))
            Next
            Dim rows As DataTable = Query("Elnetra", "SELECT fsl_drase, N_prog FROM Tab_KOTAH ORDER BY kotah_id")
            ' Ordered by kotah_id, rows 0–1 come from the first form (first term) and rows 2–3
            ' from the second (second term).
            Assert.Equal({"الفصل الدراسي الأول", f1.Text, "الفصل الدراسي الثاني", f2.Text},
                         {CStr(rows.Rows(0)(0)), CStr(rows.Rows(0)(1)), CStr(rows.Rows(2)(0)), CStr(rows.Rows(2)(1))})

            ' Deleting the first form's first row must leave the second form's rows alone.
            f1.DataGridView1.CurrentCell = f1.DataGridView1.Rows(0).Cells(0)
            Dialogs(Sub() f1.Button2.PerformClick())
            Assert.Equal({"مسابقة", f2.Text, "مسابقة"}, Query("Elnetra", "SELECT N_prog FROM Tab_KOTAH ORDER BY kotah_id").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
            Assert.Equal(1, f1.DataGridView1.Rows.Count)
        Finally
            f1.Close()
            f2.Close()
        End Try
    End Sub

    <Fact>
    Public Sub AddStudentPutsAClassIntoAGroupOnceAndTakesThemOut()
        FreshDatabases()
        Seed("INSERT INTO st_student (student_id, student_Name, SAF, fsl) VALUES ('1','أحمد','الأول','1'), ('2','خالد','الأول','1'), ('3','سعد','الأول','2'), ('4','فهد','الثاني','1')")
        Dim f As New XF_GM_AddStudent
        f.Show()
        Try
            f.CombSAF.SelectedValue = "الأول"
            f.ComboFsl.SelectedValue = "1"
            ' Grade and class together leave students 1 and 2.
            Assert.Equal(2, f.ListBox1.Items.Count)
            f.ComboGmah.Text = "جماعة الكشافة"
            f.ComboMhmah.Text = "رئيس"
            ' With no student picked, nobody is added.
            Assert.Equal({"حدد الجماعة والطلاب أولا"}, Dialogs(Sub() f.Button1.PerformClick()))
            Assert.Equal(0, Query("Elnetra", "SELECT * FROM Tab_LIGAN").Rows.Count)
            f.ListBox1.SetSelected(0, True)
            f.ListBox1.SetSelected(1, True)
            Assert.Contains(Saved, Dialogs(Sub() f.Button1.PerformClick()))
            ' Again: both are in the group already.
            Dialogs(Sub() f.Button1.PerformClick())
            Dim rows As DataTable = Query("Elnetra", "SELECT ID_student, al_SAF, name_LgNh, mhmah FROM Tab_LIGAN ORDER BY ID_student")
            Assert.Equal(2, rows.Rows.Count)
            Assert.Equal({"1", "الأول", "جماعة الكشافة", "رئيس"}, rows.Rows(0).ItemArray.Select(Function(o) CStr(o)))
            ' The role is also recorded for the group.
            Assert.Equal("رئيس", Query("Elnetra", "SELECT Mohmah FROM Tab_GMAH_MHam WHERE Name_gmah = 'جماعة الكشافة'").Rows(0)(0))
            ' The group choice survives the save.
            Assert.Equal("جماعة الكشافة", f.ComboGmah.SelectedValue)

            f.ListBox2.SetSelected(0, True)
            Assert.Contains("تم حذف البيانات بنجاح ", Dialogs(Sub() f.Button2.PerformClick()))
            ' Removing one picked member leaves one row, both in the table and in ListBox2.
            Assert.Equal(1, Query("Elnetra", "SELECT * FROM Tab_LIGAN").Rows.Count)
            Assert.Equal(1, f.ListBox2.Items.Count)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub MgrTwinsReadTheMgrStudentTable()
        FreshDatabases()
        Seed("INSERT INTO st_student (student_id, student_Name, SAF, fsl) VALUES ('1','أحمد','الأول','1')")
        Seed("INSERT INTO st_student_Mgr (student_id, student_Name, SAF, fsl) VALUES ('9','مازن','الأول','3')")
        Dim add As New XF_GM_AddStudent_mg, kshf As New XF_KshF_Mgr
        add.Show()
        kshf.Show()
        Try
            Assert.Equal("مازن", CType(add.ListBox1.Items(0), DataRowView)("student_Name"))
            Dim text As String = Printed(Sub() kshf.Button1.PerformClick())
            Assert.Contains("مازن", text)
            Assert.DoesNotContain("أحمد", text)
        Finally
            add.Close()
            kshf.Close()
        End Try
    End Sub

    <Fact>
    Public Sub PhotStudentSavesAndRemovesTheMembersPhotoPath()
        FreshDatabases()
        Dim photo As String = Path.Combine(Environment.CurrentDirectory, "1.png")
        Using b As New Bitmap(4, 4)
            b.Save(photo)
        End Using
        ' Member 1 has a photo path and member 2 has NULL.
        Execute("Elnetra", "INSERT INTO Tab_LIGAN (ID_student, name_stud, name_LgNh, Image_1) VALUES ('1','أحمد','الكشافة',?), ('2','خالد','الكشافة',NULL)", photo)
        Dim f As New XF_GM_photStudent
        Try
            ' The first member's photo shows as the form opens, with no error.
            Assert.Empty(Dialogs(Sub() f.Show()))
            Assert.NotNull(f.PictureBox1.Image)
            ' A path picked for one member is not saved for the next.
            f.Img_phach = photo
            f.ListBox2.SelectedValue = "2"
            Assert.Null(f.PictureBox1.Image)
            ' Saving for member 2 must not store the path picked for member 1; the NULL is read
            ' back as "".
            Dialogs(Sub() f.Button2.PerformClick())
            Assert.Equal("", Query("Elnetra", "SELECT Image_1 FROM Tab_LIGAN WHERE ID_student = '2'").Rows(0)(0))
            ' Update_IMge stores the given path for the current member and shows the image.
            Assert.Contains("تم تحديث البيانات بنجاح ", Dialogs(Sub() f.Update_IMge(photo)))
            Assert.NotNull(f.PictureBox1.Image)
            Assert.Equal({photo, photo}, Query("Elnetra", "SELECT Image_1 FROM Tab_LIGAN ORDER BY ID_student").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))

            ' Button3 clears the photo of the member now selected, member 2.
            Dialogs(Sub() f.Button3.PerformClick())
            Assert.Equal("", Query("Elnetra", "SELECT Image_1 FROM Tab_LIGAN WHERE ID_student = '2'").Rows(0)(0))
            Assert.Null(f.PictureBox1.Image)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub GMPrintShowsTheChosenGroupsMembers()
        FreshDatabases()
        Seed("INSERT INTO Tab_LIGAN (ID_student, name_stud, name_LgNh, mhmah) VALUES ('1','أحمد','الكشافة','رئيس'), ('2','خالد','الكشافة','عضو'), ('3','سعد','الإذاعة','عضو')")
        Dim f As New XF_GM_Print
        f.Show()
        Try
            f.ListBox1.SelectedValue = "الكشافة"
            Dim text As String = Printed(Sub() f.Button1.PerformClick())
            Assert.Contains("Data set DataSet1: 2 rows", text)
            Assert.Contains("أحمد", text)
            Assert.Contains("خالد", text)
            ' Members of the other group are left out.
            Assert.DoesNotContain("سعد", text)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub KshFHandsTheGradesStudentsToTheSubreport()
        FreshDatabases()
        Seed("INSERT INTO st_student (student_id, student_Name, SAF, fsl) VALUES ('1','أحمد','الأول','1'), ('2','خالد','الأول','2'), ('3','فهد','الثاني','1')")
        Dim f As New XF_KshF
        f.Show()
        Try
            f.ListBox1.SelectedValue = "الأول"
            Dim text As String = Printed(Sub() f.Button1.PerformClick())
            Assert.Contains("Data set DataSet1: 2 rows", text)
            ' The same two students of the grade are handed to the subreport.
            Assert.Contains("Subreport Rep_GMA_kshF_Sub, data set DataSet1: 2 rows", text)
            Assert.Contains("خالد", text)
            Assert.DoesNotContain("فهد", text)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TNdeMRefillsTheNumbersAndPrintsThemWithShar()
        FreshDatabases()
        ' The stale number must be gone after the refill.
        Seed("INSERT INTO Tab_PLAY_Number (Number_play) VALUES (99)")
        Dim f As New XF_TNdeM
        f.Show()
        Try
            f.NumericUpDown1.Value = 3
            f.NumericUpDown2.Value = 5
            f.TextShar.Text = "دوري المدرسة"
            Dim text As String = Printed(Sub() f.Button1.PerformClick())
            ' The refill writes each number from the first box to the second inclusive: 3 to 5
            ' gives three rows.
            Assert.Equal({3L, 4L, 5L}, Query("Elnetra", "SELECT Number_play FROM Tab_PLAY_Number ORDER BY Number_play").Rows.Cast(Of DataRow).Select(Function(r) CLng(r(0))))
            Assert.Contains("Shar = دوري المدرسة", text)
            Assert.Contains("Data set DataSet1: 3 rows", text)
        Finally
            f.Close()
        End Try
    End Sub
End Class
