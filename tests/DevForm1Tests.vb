Imports Mivatra

''' <summary>
''' Tests in one xUnit collection never run in parallel with each other, so the shared forms and
''' databases these UI tests use are touched by one test at a time.
''' </summary>
<Collection("UI")>
Public Class DevForm1Tests
    <Fact>
    Public Sub RibbonShowsThePagesAndAClickReachesItsHandler()
        FreshDatabases()
        ' This is the shared default instance from My.Forms, not a new form, so the Finally block
        ' closes it even when an assertion fails.
        Dim main As Dev_Form1 = Global.Mivatra.My.MyProject.Forms.Dev_Form1
        main.Show()
        Try
            Dim ribbon As DevExpress.XtraBars.Ribbon.RibbonControl = main.RibbonControl1
            ' Titles are trimmed, so padding around a page caption doesn't break the exact match
            ' on the first and last page.
            Dim pages As List(Of String) = ribbon.TabPages.Cast(Of TabPage).Select(Function(p) p.Text.Trim()).ToList()
            Assert.Equal(11, pages.Count)
            Assert.Equal("الاعدادات", pages.First())
            Assert.Equal("حول البرنامج", pages.Last())
            ' The header comes from Tab_Home when the window loads.
            Assert.Equal("اسم المدرسة", N_school)
            ' Walks page 0's first control, then each group's first child and its buttons. First
            ' throws if no button's text equals BarButtonItem3's caption.
            Dim button As Button = ribbon.TabPages(0).Controls(0).Controls.Cast(Of Control).
                SelectMany(Function(g) g.Controls(0).Controls.Cast(Of Button)).
                First(Function(b) b.Text = main.BarButtonItem3.Caption)
            ' Stage 1 in the seed row opens the student form of the other stages.
            Dim said As List(Of String) = Dialogs(Sub() button.PerformClick())
            Assert.Contains(Global.Mivatra.My.MyProject.Forms.XF_Data_Studnet.Text, said)
        Finally
            main.Close()
        End Try
    End Sub
End Class
