Imports System.IO
Imports Mivatra

<Collection("UI")>
Public Class SettingsTests
    <Fact>
    Public Sub HomSaveSetsTheStageAndTheReportHeader()
        FreshDatabases()
        Dim main As Dev_Form1 = Global.Mivatra.My.MyProject.Forms.Dev_Form1
        Dim f As New XF_hom
        ' Dev_Form1 is shown too, because the stage saved here is then checked through its student
        ' button.
        main.Show()
        f.Show()
        Try
            ' A fresh database carries this school name, and the form shows it on load.
            Assert.Equal("اسم المدرسة", f.TextSchool.Text)
            f.TextSchool.Text = "مدرسة الفجر"
            ' Index 3 is expected to be stored as stage 4, as MRhalh_id shows after the save.
            f.CombMrhalh.SelectedIndex = 3
            Dim said As List(Of String) = Dialogs(Sub() f.Button1.PerformClick())
            Assert.Equal({"تم حفظ البيانات بنجاح "}, said)
            Assert.Equal(4, MRhalh_id())
            Assert.Equal("مدرسة الفجر", N_school)
            ' Stage 4 now sends the student button to the stage 4 register.
            Dim opened As New List(Of Form)
            Dialogs(Sub() main.BarButtonItem3.PerformClick(), Sub(d) opened.Add(d))
            ' Single fails unless the click opened exactly one modal form, and that form must be
            ' the stage 4 register.
            Assert.IsType(Of XF_Data_Studnet_mg)(opened.Single())
        Finally
            f.Close()
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ImportAddsOnlyTheNewIds()
        Dim dir As String = FreshDatabases()
        Dim first As String = Path.Combine(dir, "first.txt")
        Dim second As String = Path.Combine(dir, "second.txt")
        File.WriteAllText(first, "101,أحمد علي,الأول,1,سعودي,2010/01/02" & vbLf)
        ' The second file repeats id 101, has an empty line and pads 102 with spaces, so only one
        ' new row should be added.
        File.WriteAllText(second, "101,أحمد علي,الأول,1,سعودي,2010/01/02" & vbLf & vbLf & " 102 ,خالد سعد,الثاني,3,سعودي,2009/05/06" & vbLf)
        Dim f As New XF_import_stud
        f.Show()
        Try
            Dim said As List(Of String) = Dialogs(Sub()
                                                      f.Import_File(first)
                                                      f.Import_File(second)
                                                  End Sub)
            ' said(1) is the second import's message, whose count after the colon must be 1: 102
            ' added, 101 skipped.
            Assert.EndsWith(": 1", said(1))
            Dim rows As DataTable = Query("Elnetra", "SELECT student_id, student_Name, SAF, fsl, Gnc, student_Date FROM st_student ORDER BY student_id")
            Assert.Equal(2, rows.Rows.Count)
            ' The padded id is expected back trimmed, as 102.
            Assert.Equal({"102", "خالد سعد", "الثاني", "3", "سعودي", "2009/05/06"}, rows.Rows(1).ItemArray.Select(Function(v) CStr(v)))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub StageFourRegisterShowsImportedAndAddsEditsDeletes()
        Dim dir As String = FreshDatabases()
        Dim file1 As String = Path.Combine(dir, "mg.txt")
        File.WriteAllText(file1, "201,سالم,الأول ثانوي,2" & vbLf)
        Dim imp As New XF_import_student_mg
        Dim f As New XF_Data_Studnet_mg
        Try
            ' The import form is shown before Import_File, and its row 201 is then what the
            ' register lists first.
            imp.Show()
            Dialogs(Sub() imp.Import_File(file1))
            f.Show()
            Assert.Equal("سالم", f.DataGridView1.Rows(0).Cells(1).Value)
            f.DataGridView1.Rows(0).Cells(1).Value = "سالم محمد"
            ' Added with إضافة and typed in.
            Dim typed = Sub(student As String())
                            f.Button3.PerformClick()
                            For c = 0 To 3
                                f.DataGridView1.CurrentRow.Cells(c).Value = student(c)
                            Next
                        End Sub
            typed({"202", "فهد", "الثاني ثانوي", "1"})
            typed({"203", "ماجد", "الثاني ثانوي", "1"})
            Assert.Equal({"تم حفظ البيانات بنجاح "}, Dialogs(Sub() f.Button1.PerformClick()))
            ' An id stored already is refused and not written again.
            typed({"202", "فهد", "الثاني ثانوي", "1"})
            ' A repeated id 202 brings the refusal message and then the save message, and the
            ' stored names stay three, with 201 renamed.
            Assert.Equal({"عفوا هذا الطالب موجود مسبقا يمكنك تحديث بياناته فقط  ", "تم حفظ البيانات بنجاح "}, Dialogs(Sub() f.Button1.PerformClick()))
            Assert.Equal("سالم محمد|فهد|ماجد", String.Join("|", Query("Elnetra", "SELECT student_Name FROM st_student_Mgr ORDER BY student_id").Rows.Cast(Of DataRow).Select(Function(r) r(0))))
            Assert.Equal(3, f.DataGridView1.Rows.Count)
            ' Deleting the first grid row removes id 201 from both st_student_Mgr and the grid.
            f.DataGridView1.CurrentCell = f.DataGridView1.Rows(0).Cells(0)
            Dialogs(Sub() f.Button2.PerformClick())
            Assert.Equal("202|203", String.Join("|", Query("Elnetra", "SELECT student_id FROM st_student_Mgr ORDER BY student_id").Rows.Cast(Of DataRow).Select(Function(r) r(0))))
            Assert.Equal(2, f.DataGridView1.Rows.Count)
        Finally
            imp.Close()
            f.Close()
        End Try
    End Sub
End Class
