Imports Mivatra

<Collection("UI")>
Public Class ExternalActivityTests
    Private Const Saved As String = "تم حفظ البيانات بنجاح "

    Private Sub Students()
        ' Students 101 and 102 are in class 1 and 103 is in class 2 of the same grade. The tests
        ' expect list indices 0 and 1 to be 101 and 102.
        Query("Elnetra", "INSERT INTO st_student (student_id, student_Name, SAF, fsl, Gnc, student_Date) VALUES " &
              "('101','أحمد','الأول','1','سعودي','2010/01/02'), ('102','خالد','الأول','1','مصري','2010/03/04'), ('103','سعد','الأول','2','سعودي','2010/05/06');")
    End Sub

    ''' <summary>Picks grade and class, selects students of the list by index and adds them.</summary>
    Private Function AddPlayers(ByVal f As Form, ByVal team As String, ByVal ParamArray picks() As Integer) As List(Of String)
        ' Controls are found by name among the form's direct children, so both add forms can be
        ' driven. A missing name yields Nothing, and the next use throws.
        Dim saf As ComboBox = f.Controls("ComboSAF"), fsl As ComboBox = f.Controls("ComboFsl"), list As ListBox = f.Controls("ListBox1")
        ' Grade and class are chosen before the list is touched, because the picks are indices
        ' into what the list shows after these choices.
        saf.SelectedIndex = 0
        fsl.SelectedIndex = 0
        f.Controls("ComboMontkb").Text = team
        f.Controls("ComboPart").Text = "حارس"
        ' Earlier selections are cleared, so only the given indices are added by Button1.
        list.ClearSelected()
        For Each i As Integer In picks
            list.SetSelected(i, True)
        Next
        Dim add As Button = f.Controls("Button1")
        Return Dialogs(Sub() add.PerformClick())
    End Function

    <Fact>
    Public Sub PlayersChosenShowInPhotoAndOLyAmr()
        FreshDatabases()
        Students()
        Dim f As New XF_MONTKB_Add
        f.Show()
        Try
            Assert.Equal({Saved}, AddPlayers(f, "منتخب القدم", 0, 1))
            ' ListBox2 must list both players just added.
            Assert.Equal(2, f.ListBox2.Items.Count)
        Finally
            f.Close()
        End Try
        ' ORDER BY ID_student fixes the row order that the index checks below rely on.
        Dim rows As DataTable = Query("Elnetra", "SELECT ID_student, name_stud, al_SAF, name_montkb, part_montkb, JNSYH, Birth_1 FROM Tab_MONTGB ORDER BY ID_student;")
        ' Grade, nationality and birth date are expected to be copied from st_student's SAF, Gnc
        ' and student_Date. CStr would throw on DBNull, so each must be a real value.
        Assert.Equal({"101", "أحمد", "الأول", "منتخب القدم", "حارس", "سعودي", "2010/01/02"}, rows.Rows(0).ItemArray.Select(Function(v) CStr(v)))
        Assert.Equal(2, rows.Rows.Count)
        Assert.Equal("102", rows.Rows(1)(0))
        Dim photo As New XF_MONTKB_photo
        Dim ol As New XF_OLyAmr
        Try
            ' Picked there as a user would; a player with no photo yet shows without an error.
            photo.Show()
            Assert.Empty(Dialogs(Sub()
                                     photo.ListBox1.SelectedIndex = 0
                                     photo.ListBox2.SelectedIndex = 1
                                 End Sub))
            Assert.Equal("منتخب القدم", photo.ListBox1.Text)
            Assert.Equal(2, photo.ListBox2.Items.Count)
            ol.Show()
            ol.ListBox1.SelectedIndex = 0
            ' Choosing the first team in XF_OLyAmr must list both of its players.
            Assert.Equal(2, ol.ListBox2.Items.Count)
        Finally
            photo.Close()
            ol.Close()
        End Try
    End Sub

    <Fact>
    Public Sub MgTwinAddsFromItsTableAndRemoves()
        FreshDatabases()
        ' This student row sets no nationality or birth date. The saved player must hold empty
        ' strings there, not DBNull, since CStr would throw on DBNull.
        Query("Elnetra", "INSERT INTO st_student_Mgr (student_id, student_Name, SAF, fsl) VALUES ('201','فهد','الأول','1');")
        Dim f As New XF_MONTKB_Add_mg
        f.Show()
        Try
            Assert.Equal({Saved}, AddPlayers(f, "منتخب السلة", 0))
            Assert.Equal({"201", "فهد", "", ""}, Query("Elnetra", "SELECT ID_student, name_stud, JNSYH, Birth_1 FROM Tab_MONTGB;").Rows(0).ItemArray.Select(Function(v) CStr(v)))
            ' The only player is selected, so Button2 removes it from both the list and the table.
            f.ListBox2.SetSelected(0, True)
            Assert.Equal({"تم حذف البيانات بنجاح "}, Dialogs(Sub() f.Button2.PerformClick()))
            Assert.Equal(0, f.ListBox2.Items.Count)
            Assert.Equal(0, Query("Elnetra", "SELECT * FROM Tab_MONTGB;").Rows.Count)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub NoTeamNameSavesNothingAndAPlayerIsNotAddedTwice()
        FreshDatabases()
        Students()
        Dim f As New XF_MONTKB_Add
        f.Show()
        Try
            ' A team name of a single space counts as missing. The only dialog is the warning, and
            ' nothing is saved.
            Assert.Equal({"يجب كتابة اسم المنتخب أولاً"}, AddPlayers(f, " ", 0))
            ' 101 is added, then 101 and 102. The table must end with two rows, so the second 101
            ' is not stored again.
            AddPlayers(f, "منتخب القدم", 0)
            AddPlayers(f, "منتخب القدم", 0, 1)
            Assert.Equal(2, Query("Elnetra", "SELECT * FROM Tab_MONTGB;").Rows.Count)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub PrintShowsTheChosenTeamsPlayers()
        FreshDatabases()
        ' Two players in different teams, one with an image path. Filtering on team ب must leave
        ' exactly one row.
        Query("Elnetra", "INSERT INTO Tab_MONTGB (ID_student, name_stud, name_montkb, Image_1) VALUES ('1','أحمد','أ',''), ('2','خالد','ب','c:\p.jpg');")
        Dim f As New XF_MONTKB_Print
        f.Show()
        Try
            ' SelectedValue picks the team by the list's value member, not by position.
            f.ListBox1.SelectedValue = "ب"
            Dim shown As String = ""
            ' The second delegate gets the dialog object. Casting it to F_Printer copies its
            ' viewer's ReportText into shown.
            Dim said As List(Of String) = Dialogs(Sub() f.Button1.PerformClick(), Sub(d) shown = CType(d, F_Printer).ReportViewer1.ReportText)
            Assert.Equal({Global.Mivatra.My.MyProject.Forms.F_Printer.Text}, said)
            ' "Data set DataSet1: 1 rows" is the header AppendRows writes, so only the chosen
            ' team's player reached the report.
            Assert.Contains("Data set DataSet1: 1 rows", shown)
            Assert.Contains("خالد", shown)
            Assert.DoesNotContain("أحمد", shown)
            ' Describe writes "no value set" for each declared parameter left unset, so every
            ' report parameter must have been given a value.
            Assert.DoesNotContain("no value set", shown)
        Finally
            f.Close()
        End Try
    End Sub
End Class
