Imports System.IO
Imports System.Reflection
Imports Mivatra

''' <summary>The first commit's own forms, each job through the form as the program opens it.</summary>
<Collection("UI")>
Public Class FirstFormsTests
    ''' <summary>Like Dialogs, but every message box is answered Yes (Dialogs' closing answers a question No).</summary>
    Private Shared Function SayingYes(ByVal action As Action) As List(Of String)
        ' Texts are collected in the order the boxes are seen, so when a confirmation question
        ' comes before the result message, callers take .Last() to get the result.
        Dim said As New List(Of String)
        ' A WinForms timer ticks on the UI thread, and a modal box pumps messages while it waits,
        ' so a tick can find and answer the box even though action() is blocked inside ShowDialog.
        ' The 50 ms interval bounds how long each box stays open.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                ' ToList takes a snapshot first, because answering a box closes it and so changes
                ' Application.OpenForms while the loop runs.
                For Each f As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal AndAlso x.Visible).ToList()
                    ' The text is read through reflection from the non-public instance field
                    ' msgbox_text, so only message-box forms that carry that field are expected
                    ' here.
                    said.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                    ' Setting DialogResult on a modal form ends its ShowDialog with Yes, which
                    ' returns control to the code that asked the question.
                    f.DialogResult = DialogResult.Yes
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            ' The timer is disposed in Finally, even when the action throws, so it cannot answer
            ' boxes raised by a later test.
            timer.Dispose()
        End Try
        Return said
    End Function

    ''' <summary>Raises a control's event as the mouse would, through its protected On... method.</summary>
    Private Shared Sub Raise(ByVal c As Control, ByVal onEvent As String, ByVal e As EventArgs)
        ' GetMethod matches the exact runtime type of e: EventArgs.Empty selects
        ' OnClick(EventArgs), and a MouseEventArgs selects OnMouseDoubleClick(MouseEventArgs). The
        ' protected On… methods inherited from Control are found because they are not private, and
        ' invoking one runs the form's handlers just as a user action would.
        c.GetType().GetMethod(onEvent, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
    End Sub

    ''' <summary>
    ''' Each row becomes the chosen cells joined by "|". Convert.ToString turns Nothing and DBNull
    ''' into "", so an empty cell still keeps its place; for example, columns 0 and 1 of a row
    ''' holding 7 and a name give "7|name".
    ''' </summary>
    Private Shared Function Rows(ByVal grid As DataGridView, ByVal ParamArray columns() As Integer) As List(Of String)
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("|", columns.Select(Function(c) Convert.ToString(r.Cells(c).Value)))).ToList()
    End Function

    Private Shared Function Items(ByVal list As ListBox) As List(Of String)
        ' GetItemText returns each item's display text, so bound items such as DataRowView compare
        ' as the text the user sees rather than as a type name.
        Return list.Items.Cast(Of Object).Select(Function(i) list.GetItemText(i)).ToList()
    End Function

    <Fact>
    Public Sub StudentsOfAGradeAndClassAreAddedUpdatedDeletedAndCleared()
        FreshDatabases()
        ' The seeded student is in class 3 of the same grade. The first save (class 2) must leave
        ' it out of the grid, the table must hold 2 rows after that save, and later switching to
        ' class 3 must list it.
        Execute("Elnetra", "INSERT INTO st_student (student_id, student_Name, SAF, fsl, Gnc, student_Date) VALUES ('9', 'سعد', 'الصف الأول', '3', 'سعودي', '2014/01/02')")
        Dim f As XF_Data_Studnet = Global.Mivatra.My.MyProject.Forms.XF_Data_Studnet
        ' Opening the form must raise no message box.
        Assert.Empty(Dialogs(Sub() f.Show()))
        Try
            f.CombSAF.Text = "الصف الأول"
            f.TextFSL.Text = "2"
            f.TextStudent_id.Text = "1001"
            f.TextStudent_N.Text = "أحمد"
            f.TextGnsyh.Text = "سعودي"
            f.DateTimePicker1.Value = #3/4/2015#
            Assert.Equal({"تم حفظ البيانات بنجاح "}, Dialogs(Sub() f.Button1.PerformClick()))
            ' The date column is compared as yyyy/MM/dd text, so the value 3/4/2015 is expected to
            ' show as 2015/03/04.
            Assert.Equal({"1001|أحمد|الصف الأول|2|سعودي|2015/03/04"}, Rows(f.DataGridView1, 0, 1, 2, 3, 4, 5))
            ' The same id again is refused.
            Assert.Equal({"عفوا هذا الطالب موجود مسبقا يمكنك تحديث بياناته فقط  "}, Dialogs(Sub() f.Button1.PerformClick()))
            ' The refused duplicate adds no row, so the count stays at the seeded row plus the
            ' first save.
            Assert.Equal(2, Query("Elnetra", "SELECT * FROM st_student").Rows.Count)
            ' Picking the row fills the fields; the id and name are changed and saved.
            f.TextStudent_N.Text = ""
            ' Setting CurrentCell alone raises no Click, so the click handler is raised
            ' explicitly.
            f.DataGridView1.CurrentCell = f.DataGridView1(0, 0)
            Raise(f.DataGridView1, "OnClick", EventArgs.Empty)
            Assert.Equal({"1001", "أحمد", "الصف الأول", "2"}, {f.TextStudent_id.Text, f.TextStudent_N.Text, f.CombSAF.Text, f.TextFSL.Text})
            f.TextStudent_id.Text = "1002"
            f.TextStudent_N.Text = "أحمد علي"
            ' The update first asks a question, which is answered Yes; .Last() skips that question
            ' and keeps the result message.
            Assert.Equal("تم تحديث البيانات بنجاح ", SayingYes(Sub() f.Button2.PerformClick()).Last())
            ' The row now carries id 1002, so the update replaced the key rather than adding a
            ' row.
            Assert.Equal({"1002|أحمد علي|الصف الأول|2|سعودي|2015/03/04"}, Rows(f.DataGridView1, 0, 1, 2, 3, 4, 5))
            Assert.Equal("تم حذف البيانات بنجاح ", SayingYes(Sub() f.Button3.PerformClick()).Last())
            ' The delete also goes through a confirmation, and afterwards the class-2 grid is
            ' empty.
            Assert.Empty(Rows(f.DataGridView1, 0))
            ' This student has a NULL nationality and an empty date string, which are the edge
            ' cases checked below.
            Execute("Elnetra", "INSERT INTO st_student (student_id, student_Name, SAF, fsl, Gnc, student_Date) VALUES ('7', 'بدر', 'الصف الأول', '3', NULL, '')")
            ' Changing the class reloads the grid for class 3, which now lists both the seeded and
            ' the new student.
            f.TextFSL.Text = "3"
            Assert.Equal({"7|بدر", "9|سعد"}, Rows(f.DataGridView1, 0, 1))
            ' A student with no nationality or date, picked after another, shows neither of his.
            For Each r In {1, 0}
                f.DataGridView1.CurrentCell = f.DataGridView1(0, r)
                Raise(f.DataGridView1, "OnClick", EventArgs.Empty)
            Next
            ' With no stored date, the picker falls back to today's date.
            Assert.Equal({"7", "", Date.Today.ToString()}, {f.TextStudent_id.Text, f.TextGnsyh.Text, f.DateTimePicker1.Value.Date.ToString()})
            f.Button4.PerformClick()
            Assert.Equal({"", "", "", ""}, {f.TextStudent_id.Text, f.TextStudent_N.Text, f.TextFSL.Text, f.TextGnsyh.Text})
        Finally
            ' The form is closed in Finally so that a failed assertion does not leave it open for
            ' later tests in the UI collection.
            f.Close()
        End Try
    End Sub

    ''' <summary>Team players as XF_MONTKB_Add writes them: no photo is an empty Image_1.</summary>
    Private Shared Sub Players()
        ' Two players share one team and one is in another, so team filters can be told apart by
        ' row count.
        Execute("Elnetra", "INSERT INTO Tab_MONTGB (ID_student, name_stud, name_montkb, Image_1) VALUES ('11', 'سالم', 'كرة القدم', ''), ('12', 'خالد', 'كرة القدم', ''), ('21', 'فهد', 'كرة السلة', '')")
    End Sub

    <Fact>
    Public Sub APlayersPhotoIsPickedSavedShownAndCleared()
        FreshDatabases()
        Players()
        ' Not in the folder the open-file dialog starts in: Mono's dialog, closed while it makes the
        ' thumbnails of the pictures it shows, deadlocks.
        Dim photo As String = Path.Combine(Directory.CreateDirectory("photos").FullName, "photo.png")
        ' A tiny real image is enough for PictureBox to load and for the path to round-trip
        ' through the database.
        Using b As New Bitmap(4, 4)
            b.Save(photo)
        End Using
        Dim f As XF_MONTKB_photo = Global.Mivatra.My.MyProject.Forms.XF_MONTKB_photo
        Assert.Empty(Dialogs(Sub() f.Show()))
        Try
            ' Picking the team by value fills ListBox2 with that team's players only.
            f.ListBox1.SelectedValue = "كرة القدم"
            Assert.Equal({"سالم", "خالد"}, Items(f.ListBox2))
            ' ListBox2's value is the student id.
            f.ListBox2.SelectedValue = "12"
            ' The callback drives the open-file dialog that Button1 shows, and exactly one entry
            ' is recorded while the photo is picked.
            Assert.Single(Dialogs(Sub() f.Button1.PerformClick(),
                Sub(d)
                    ' Mono's open-file dialog: type the path and press Open.
                    d.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = photo
                    d.Controls.OfType(Of Button).First(Function(b) b.Text = "Open").PerformClick()
                End Sub))
            ' The picked path is held both in Img_phach and as the box's ImageLocation until it is
            ' saved.
            Assert.Equal(photo, f.Img_phach)
            Assert.Equal(photo, f.PictureBox1.ImageLocation)
            Assert.Equal({"تم تحديث البيانات بنجاح "}, Dialogs(Sub() f.Button2.PerformClick()))
            ' The database stores the file path, not the image bytes.
            Assert.Equal(photo, Query("Elnetra", "SELECT Image_1 FROM Tab_MONTGB WHERE ID_student = '12'").Rows(0)(0))
            ' The box shows each player's own photo, and none once it is deleted. Saving for the
            ' next player does not give him the photo picked for the one before.
            f.ListBox2.SelectedValue = "11"
            ' Player 11's Image_1 is empty, so switching to him clears the box.
            Assert.Null(f.PictureBox1.Image)
            ' Saving right away checks that Img_phach was reset on the selection change; otherwise
            ' 12's photo path would be written for 11.
            Dialogs(Sub() f.Button2.PerformClick())
            Assert.Equal("", Query("Elnetra", "SELECT Image_1 FROM Tab_MONTGB WHERE ID_student = '11'").Rows(0)(0))
            f.ListBox2.SelectedValue = "12"
            ' Returning to 12 reloads his photo from the stored path.
            Assert.NotNull(f.PictureBox1.Image)
            ' Button3 removes the photo but reports the same update message.
            Assert.Equal({"تم تحديث البيانات بنجاح "}, Dialogs(Sub() f.Button3.PerformClick()))
            Assert.Null(f.PictureBox1.Image)
            Assert.Equal("", Query("Elnetra", "SELECT Image_1 FROM Tab_MONTGB WHERE ID_student = '12'").Rows(0)(0))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ParentsConsentPrintsForTheTeamAndForOnePlayer()
        FreshDatabases()
        Players()
        Dim f As XF_OLyAmr = Global.Mivatra.My.MyProject.Forms.XF_OLyAmr
        Assert.Empty(Dialogs(Sub() f.Show()))
        Try
            f.ListBox1.SelectedValue = "كرة القدم"
            f.TextLLoc.Text = "ملعب المدرسة"
            f.DateTimePicker1.Value = #10/1/2024#
            f.DateTimePicker2.Value = #10/3/2024#
            Dim report As String = ""
            ' The callback copies F_Printer's report text into report. report keeps its last value
            ' whenever no printer form appears, which is why the empty case below is checked
            ' through the returned list and not through report.
            Dim print As Func(Of Button, List(Of String)) =
                Function(b) Dialogs(Sub() b.PerformClick(), Sub(d) report = CType(d, F_Printer).ReportViewer1.ReportText)
            Assert.Single(print(f.Button2))
            Assert.Contains("LLoc = ملعب المدرسة", report)
            ' Dates reach the report as yyyy/MM/dd text.
            Assert.Contains("IN_date = 2024/10/01", report)
            ' The team print covers both players of the picked team.
            Assert.Contains("Data set DataSet1: 2 rows", report)
            Assert.Contains("سالم", report)
            ' With no player picked, the one-player print does nothing.
            f.ListBox2.SelectedIndex = -1
            Assert.Empty(print(f.Button1))
            f.ListBox2.SelectedValue = "12"
            Assert.Single(print(f.Button1))
            ' The one-player print narrows the data set to the selected player's single row.
            Assert.Contains("Data set DataSet1: 1 rows", report)
            Assert.Contains("خالد", report)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub PrimarySyllabusIsSpreadOverTheWeeks()
        SyllabusIsSpreadOverTheWeeks(Global.Mivatra.My.MyProject.Forms.XF_Twzi_ebt, "Twzia_mnhj_eb", "الصف الأول الابتدائي", "الوثب", "الوثب من الحركة")
    End Sub

    <Fact>
    Public Sub IntermediateSyllabusIsSpreadOverTheWeeks()
        SyllabusIsSpreadOverTheWeeks(Global.Mivatra.My.MyProject.Forms.XF_Twzi_mot, "Twzia_mnhj_mot", "الصف الأول المتوسط", "كرة السلة", "تنطيط الكرة")
    End Sub

    ''' <summary>
    ''' XF_Twzi_ebt (stage 1) and XF_Twzi_mot (stage 2) are one form over two tables, with the same
    ''' control names: two weeks are added, one updated, dates spread and one week's changed, the
    ''' plan printed and a week deleted.
    ''' </summary>
    Private Sub SyllabusIsSpreadOverTheWeeks(ByVal f As Form, ByVal table As String, ByVal grade As String, ByVal unit As String, ByVal lesson As String)
        FreshDatabases()
        ' Find searches nested containers as well; Single throws if a name is missing or repeated,
        ' which guards the claim that both forms share control names.
        Dim c As Func(Of String, Control) = Function(name) f.Controls.Find(name, True).Single()
        Dim grid As DataGridView = c("DataGridView1")
        Dim click As Func(Of String, List(Of String)) = Function(button) Dialogs(Sub() CType(c(button), Button).PerformClick())
        ' Column 4 is the week column. Setting the current cell and then raising Click loads that
        ' row into the editing controls.
        Dim pick As Action(Of Integer) =
            Sub(row)
                grid.CurrentCell = grid(4, row)
                Raise(grid, "OnClick", EventArgs.Empty)
            End Sub
        Assert.Empty(Dialogs(Sub() f.Show()))
        Try
            ' Mono leaves a bound list with no item picked, so the grade is picked first.
            Assert.Equal("الفصل الدراسي الأول", c("ListBox1").Text)
            c("ListBox3").Text = grade
            ' Week indices 0 and 1 add the first two weeks with the same unit and lesson.
            For Each week As Integer In {0, 1}
                CType(c("ListBox_Week"), ListBox).SelectedIndex = week
                c("ListBox_Whdah").Text = unit
                Dim lessons As ListBox = c("ListBox_Mharh")
                ' Each seeded unit offers two lessons.
                Assert.Equal(2, lessons.Items.Count)
                lessons.Text = lesson
                ' Double-clicking appends the lesson followed by a line break, which is why the
                ' saved lesson text below ends in vbCrLf.
                Raise(lessons, "OnDoubleClick", EventArgs.Empty)
                c("TextAdd_hsas").Text = "2"
                Assert.Equal({"  تم الحفظ بنجاح   "}, click("Button6"))
            Next
            ' Columns 4 to 9 are week, start date, end date, unit, lessons and hours; the dates
            ' are still empty before they are spread.
            Assert.Equal({"الأسبوع الأول|||" & unit & "|" & lesson & vbCrLf & "|2", "الأسبوع الثاني|||" & unit & "|" & lesson & vbCrLf & "|2"}, Rows(grid, 4, 5, 6, 7, 8, 9))
            ' The first week's row is picked and its lessons changed.
            pick(0)
            c("Text_Mharh").Text = "درس"
            c("TextAdd_hsas").Text = "3"
            ' Button6 on a picked row edits that row in place instead of adding a third one.
            Assert.Equal({"  تم التعديل بنجاح   "}, click("Button6"))
            Assert.Equal({"الأسبوع الأول|درس|3", "الأسبوع الثاني|" & lesson & vbCrLf & "|2"}, Rows(grid, 4, 8, 9))
            CType(c("DateTimePicker1"), DateTimePicker).Value = #9/1/2024#
            CType(c("DateTimePicker2"), DateTimePicker).Value = #9/5/2024#
            ' Button1 takes the first week's start and end dates and shifts them 7 days for each
            ' later week: 2024/09/01–05 for the first week gives 2024/09/08–12 for the second.
            Assert.Equal({"  تم بنجاح توزيع التواريخ على الاسابيع  "}, click("Button1"))
            Assert.Equal({"2024/09/01|2024/09/05", "2024/09/08|2024/09/12"}, Rows(grid, 5, 6))
            pick(1)
            CType(c("DateTimePicker1"), DateTimePicker).Value = #9/15/2024#
            CType(c("DateTimePicker2"), DateTimePicker).Value = #9/19/2024#
            ' Button3 changes only the picked week's dates and leaves the first week as it was.
            Assert.Equal({"  تم التعديل بنجاح   "}, click("Button3"))
            Assert.Equal({"2024/09/01|2024/09/05", "2024/09/15|2024/09/19"}, Rows(grid, 5, 6))
            Dim report As String = ""
            Dialogs(Sub() CType(c("Button2"), Button).PerformClick(), Sub(d) report = CType(d, F_Printer).ReportViewer1.ReportText)
            Assert.Contains("Data set DataSet1: 2 rows", report)
            Assert.Contains("الأسبوع الثاني | 2024/09/15 | 2024/09/19", report)
            pick(0)
            ' The delete asks for confirmation first; .Last() keeps the result message.
            Assert.Equal("  تم الحذف بنجاح   ", SayingYes(Sub() CType(c("Button5"), Button).PerformClick()).Last())
            ' Only week 2 remains, still holding the dates it was given by hand.
            Assert.Equal({"2|2024/09/15|2024/09/19"}, Query("THD", "SELECT num_week || '|' || date_in || '|' || date_to FROM " & table).Rows.Cast(Of DataRow).Select(Function(r) r(0)))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TalentFieldsAreAddedAndDeleted()
        FreshDatabases()
        Dim f As XF_Sgl_MoHbah_Add_mgal = Global.Mivatra.My.MyProject.Forms.XF_Sgl_MoHbah_Add_mgal
        Assert.Empty(Dialogs(Sub() f.Show()))
        Try
            For Each field As String In {"الرسم", "الشعر"}
                f.TxT_mgal.Text = field
                ' Each field is saved on its own click and reports success each time.
                Assert.Equal({"تم حفظ البيانات بنجاح "}, Dialogs(Sub() f.Button1.PerformClick()))
            Next
            Assert.Equal({"الرسم", "الشعر"}, Items(f.ListBox4))
            ' Clicking a field puts it in the box, and it is deleted.
            f.ListBox4.SelectedIndex = 0
            ' Selecting an index raises no Click, so the click that copies the field into TxT_mgal
            ' is raised explicitly.
            Raise(f.ListBox4, "OnClick", EventArgs.Empty)
            Assert.Equal("الرسم", f.TxT_mgal.Text)
            Assert.Equal({"تم حذف البيانات بنجاح "}, Dialogs(Sub() f.Button3.PerformClick()))
            Assert.Equal({"الشعر"}, Items(f.ListBox4))
            ' The delete removes only the picked field from the table.
            Assert.Equal("الشعر", Query("Elnetra", "SELECT noaNshT FROM Teams_NshaT_Nooa").Rows.Cast(Of DataRow).Single()(0))
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>What the desktop opener (stubs/opener/xdg-open, on the PATH) was asked to open, once it has been asked count times.</summary>
    Private Shared Function Opened(ByVal log As String, ByVal count As Integer) As String()
        ' The log is polled up to 100 times at 50 ms, about 5 seconds, until it has count lines;
        ' after that it is read anyway, so a short log fails the caller's assertion, and a log
        ' that never appeared makes this read throw.
        For i As Integer = 1 To 100
            If File.Exists(log) AndAlso File.ReadAllLines(log).Length >= count Then Exit For
            Threading.Thread.Sleep(50)
        Next
        Return File.ReadAllLines(log)
    End Function

    <Fact>
    Public Sub RibbonLinksGoToTheDesktopOpener()
        Dim log As String = Path.Combine(FreshDatabases(), "opened")
        ' A child process inherits this process's environment, so the opener started by the form
        ' sees where to write its log.
        Environment.SetEnvironmentVariable("MIVATRA_OPENED", log)
        Dim main As Dev_Form1 = Global.Mivatra.My.MyProject.Forms.Dev_Form1
        main.Show()
        Try
            main.BarButtonItem26.PerformClick()
            main.BarButtonItem51.PerformClick()
            main.BarButtonItem52.PerformClick()
            ' The three openers run at once, so their lines come in any order.
            Assert.Equal({"https://apps.example/details?id=example.tools.app", "https://files.example/folders/folder-01", "https://tools-site.example/\"}, Opened(log, 3).OrderBy(Function(l) l, StringComparer.Ordinal))
        Finally
            main.Close()
            ' The variable is cleared so that later tests do not write to this test's log.
            Environment.SetEnvironmentVariable("MIVATRA_OPENED", Nothing)
        End Try
    End Sub

    <Fact>
    Public Sub PaperRecordsAreListedAndOpened()
        Dim log As String = Path.Combine(FreshDatabases(), "opened")
        Environment.SetEnvironmentVariable("MIVATRA_OPENED", log)
        ' The form reads Dco\SGL beside the program, where the build puts it; under the test runner
        ' that is the runner's folder, so the test lays the built folder there for its run.
        Dim built As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Dco")
        Dim dco As String = Path.Combine(Application.StartupPath, "Dco")
        For Each shipped As String In Directory.GetFiles(built, "*", SearchOption.AllDirectories)
            ' The part of the path after the built folder is kept, so the sub-folder layout is
            ' copied unchanged.
            Dim laid As String = dco & shipped.Substring(built.Length)
            Directory.CreateDirectory(Path.GetDirectoryName(laid))
            ' Overwriting lets the copy succeed when files are still there from an earlier run.
            File.Copy(shipped, laid, True)
        Next
        Dim f As XF_SGL_Doc = Global.Mivatra.My.MyProject.Forms.XF_SGL_Doc
        Dim folders As New List(Of String), files As List(Of String) = Nothing
        Try
            ' Opened twice as the ribbon opens it; the second time a file is opened.
            Dialogs(Sub() f.ShowDialog(), Sub(d) folders.AddRange(Items(f.ListBox1)))
            Dialogs(Sub() f.ShowDialog(),
                Sub(d)
                    folders.AddRange(Items(f.ListBox1))
                    ' Picking the folder fills ListBox2 with that folder's files, which are
                    ' captured before one of them is picked.
                    f.ListBox1.SelectedIndex = 0
                    files = Items(f.ListBox2)
                    f.ListBox2.SelectedIndex = 0
                    Raise(f.ListBox2, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0))
                End Sub)
            Assert.Equal({"نماذج", "نماذج"}, folders)
            Assert.Equal({"سجل الحضور.txt"}, files)
            ' The form builds the opened path with backslashes under StartupPath.
            Assert.Equal({Application.StartupPath & "\Dco\SGL\نماذج\سجل الحضور.txt"}, Opened(log, 1))
        Finally
            ' The copied folder is removed so that the runner's folder is left as it was.
            Directory.Delete(dco, True)
            Environment.SetEnvironmentVariable("MIVATRA_OPENED", Nothing)
        End Try
    End Sub
End Class
