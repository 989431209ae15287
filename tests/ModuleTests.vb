Imports Mivatra

''' <summary>The module functions over the three databases, as the forms call them.</summary>
<Collection("UI")>
Public Class ModuleTests
    <Fact>
    Public Sub SearchAndCountFunctionsSeeRowsOrNone()
        FreshDatabases()
        ' A fresh Elnetra holds Tab_Home row 1 but no row 2, so the function returns True when
        ' rows exist and False when none do.
        Assert.True(Serch_Count_Table("SELECT * FROM Tab_Home WHERE (((Tab_Home.Tab_id)=1));"))
        Assert.False(Serch_Count_Table("SELECT * FROM Tab_Home WHERE (((Tab_Home.Tab_id)=2));"))
        Assert.True(Serch_Count_Table2("SELECT * FROM Tab_Week WHERE num_week=1;"))
        Assert.False(Serch_Count_Table2("SELECT * FROM Tab_Week WHERE num_week=99;"))
        ' The fixtures table starts empty in a fresh doree database.
        Assert.Equal(0, Count_Table("SELECT Mobarah_id FROM Tab_DOREE ;"))
        ' The ? placeholders take the trailing arguments in order.
        Execute("doree", "INSERT INTO Tab_DOREE (Mobarah_id, Team_1, Team_2, aldor) VALUES (?,?,?,1);", 1, "أ", "ب")
        Assert.Equal(1, Count_Table("SELECT Mobarah_id FROM Tab_DOREE ;"))
    End Sub

    <Fact>
    Public Sub StageAndReportHeaderComeFromTabHome()
        FreshDatabases()
        Execute("Elnetra", "UPDATE Tab_Home SET MRhalh=?, name_sch=? WHERE Tab_id=1;", 2, "مدرسة الاختبار")
        ' MRhalh_id returns the stage as a number.
        Assert.Equal(2, MRhalh_id())
        ' Tab_Hom_Lod copies Tab_Home row 1 into module fields; the stage arrives as the text "2"
        ' in MrhalH.
        Tab_Hom_Lod()
        Assert.Equal("مدرسة الاختبار", N_school)
        Assert.Equal("2", MrhalH)
        ' The manager's name is the fresh database's own value, which the update left untouched.
        Assert.Equal("اسم المدير", N_Mdeer)
    End Sub

    <Fact>
    Public Sub LodMyLisetLoadsTheListAndClearsTheLastOne()
        FreshDatabases()
        Execute("THD", "INSERT INTO TH_Tools (Tools_Name) VALUES (?);", "كرات")
        Execute("THD", "INSERT INTO TH_Tools (Tools_Name) VALUES (?);", "أقماع")
        Dim field As New TextBox With {.Text = "الأدوات:"}
        ' Lod_MyLiset keeps its rows in dt_MyLiset and the column name in N_colmun.
        Lod_MyLiset("SELECT Tools_Name FROM TH_Tools;", "Tools_Name", field)
        Assert.Equal(2, dt_MyLiset.Rows.Count)
        Assert.Equal("Tools_Name", N_colmun)
        Lod_MyLiset("SELECT Tools_Name FROM TH_Tools WHERE Tools_Name='كرات';", "Tools_Name", field)
        ' The second load replaces the previous rows (1, not 3).
        Assert.Equal(1, dt_MyLiset.Rows.Count)
    End Sub

    <Fact>
    Public Sub JetDeleteFormEmptiesTheFixtures()
        FreshDatabases()
        Execute("doree", "INSERT INTO Tab_DOREE (Mobarah_id, Team_1, Team_2, aldor) VALUES (1,'أ','ب',1);")
        Execute("doree", "INSERT INTO Tab_DOREE_Group (Mobarah_id, Team_1, Team_2, aldor) VALUES (1,'أ','ب',1);")
        Delet_Tab_Doree()
        Delet_Tab_Doree_group()
        Assert.Equal(0, Query("doree", "SELECT * FROM Tab_DOREE").Rows.Count)
        ' Each delete empties its own table.
        Assert.Equal(0, Query("doree", "SELECT * FROM Tab_DOREE_Group").Rows.Count)
    End Sub

    <Fact>
    Public Sub SofoofTableAdapterFillsWhatItInserted()
        FreshDatabases()
        Dim adapter As New ElnetraDataSetTableAdapters.st_sofoofTableAdapter
        ' Arguments follow the adapter's column order; the 1.5F goes to momtaz, as the read-back
        ' below shows.
        adapter.Insert(1, "الأول", 1, 3, Nothing, Nothing, Nothing, Nothing, Nothing, 1.5F, Nothing, Nothing, Nothing,
                       Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        Dim table As New ElnetraDataSet.st_sofoofDataTable
        Assert.Equal(1, adapter.Fill(table))
        Assert.Equal("الأول", table(0).safname)
        ' fsolcount is read back as a Short.
        Assert.Equal(3S, table(0).fsolcount)
        Assert.Equal(1.5F, table(0).momtaz)
    End Sub
End Class
