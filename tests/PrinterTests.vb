Imports Mivatra

''' <summary>F_Printer on the two reports of the first commit's forms, and its errors.</summary>
<Collection("UI")>
Public Class PrinterTests
    ''' <summary>
    ''' Sets Rep_Dataset and Report_V before ShowDialog, and reads ReportText in the onDialog
    ''' callback while F_Printer is still open, because Dialogs closes each modal form right after
    ''' handing it over; if no dialog appears, Nothing is returned.
    ''' </summary>
    Private Function Print(ByVal report As String, ByVal db As String, ByVal sql As String) As String
        Dim shown As String = Nothing
        Rep_Dataset = Query(db, sql)
        Report_V = report
        Dialogs(Sub() Global.Mivatra.My.MyProject.Forms.F_Printer.ShowDialog(),
                Sub(f) shown = CType(f, F_Printer).ReportViewer1.ReportText)
        Return shown
    End Function

    <Fact>
    Public Sub ReportsShowTheRowsAndTheHeader()
        FreshDatabases()
        Tab_Hom_Lod()
        ' LLoc_v is set before printing, and the consent report's text is then expected to carry
        ' it, next to the inserted student and the school-name header.
        LLoc_v = "ملعب المدرسة"
        Execute("Elnetra", "INSERT INTO Tab_MONTGB (ID_student, name_stud, name_montkb) VALUES ('11', 'سالم', 'كرة القدم');")
        Dim consent As String = Print("Rep_MONTKB_MofgtWlyamr.rdlc", "Elnetra", "SELECT * FROM Tab_MONTGB;")
        Assert.Contains("سالم", consent)
        Assert.Contains("اسم المدرسة", consent)
        Assert.Contains("ملعب المدرسة", consent)
        Execute("THD", "INSERT INTO Twzia_mnhj_eb (num_week, alWeek, alWHDAH) VALUES (1, 'الأسبوع الأول', 'الجري');")
        Dim plan As String = Print("Rep_Twzia.rdlc", "THD", "SELECT * FROM Twzia_mnhj_eb;")
        Assert.Contains("الجري", plan)
        Assert.Contains("اسم المعلم", plan)
    End Sub

    <Fact>
    Public Sub MissingReportOrUndeclaredParameterIsAnError()
        ' Uses a bare ReportViewer without F_Printer: setting a parameter the report does not
        ' declare, and refreshing an embedded resource name that does not exist, are each expected
        ' to throw.
        Dim viewer As New Microsoft.Reporting.WinForms.ReportViewer
        viewer.LocalReport.ReportEmbeddedResource = "Mivatra.Rep_Twzia.rdlc"
        Assert.ThrowsAny(Of Exception)(Sub() viewer.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("LLoc", "x")))
        viewer.LocalReport.ReportEmbeddedResource = "Mivatra.Rep_None.rdlc"
        Assert.ThrowsAny(Of Exception)(Sub() viewer.RefreshReport())
    End Sub
End Class
