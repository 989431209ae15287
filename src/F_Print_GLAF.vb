' Shows a local report in print layout, built from module-level state that callers must set before
' the form loads. Report_V picks the embedded definition, Rep_Dataset supplies DataSet1, and the
' school and staff strings (set by Tab_Hom_Lod) plus sub1_Glaf, sub2_Glaf and Img_Glaf become its
' parameters.
Imports Microsoft.Reporting.WinForms

Public Class F_Print_GLAF
    Private Sub F_Print_GLAF_Load(sender As Object, e As EventArgs) Handles Me.Load

        Dim P_jahah As New ReportParameter("P_jahah", jahah)
        Dim P_Mktab As New ReportParameter("P_Mktab", Maktab)
        Dim P_School As New ReportParameter("P_School", N_school)
        Dim P_Mdeer As New ReportParameter("P_Mdeer", N_Mdeer)
        Dim P_Tch_1 As New ReportParameter("P_Tch_1", Tcher_1)
        Dim P_Tch_2 As New ReportParameter("P_Tch_2", Tcher_2)
        Dim P_Tch_3 As New ReportParameter("P_Tch_3", Tcher_3)
        Dim P_Mshr As New ReportParameter("P_MshreF", MshreeF)
        Dim P_Amm As New ReportParameter("P_amm", Amm)

        Dim P_sub1 As New ReportParameter("sub1", sub1_Glaf)
        Dim P_sub2 As New ReportParameter("sub2", sub2_Glaf)
        Dim P_Img As New ReportParameter("Img_1", Img_Glaf)

        Dim rd_s As New ReportDataSource("DataSet1", Rep_Dataset)
        ReportViewer1.LocalReport.DataSources.Clear()
        ReportViewer1.LocalReport.DataSources.Add(rd_s)
        ' The definition is set before any SetParameters call because each parameter name is
        ' checked against it, and a name the report does not declare makes the call fail.
        ReportViewer1.LocalReport.ReportEmbeddedResource = "Mivatra." & Report_V
        ' Needed for any image in the report whose source lies outside the report file.
        ReportViewer1.LocalReport.EnableExternalImages = True
        ReportViewer1.LocalReport.SetParameters(P_jahah)
        ReportViewer1.LocalReport.SetParameters(P_Mktab)
        ReportViewer1.LocalReport.SetParameters(P_School)
        ReportViewer1.LocalReport.SetParameters(P_Mdeer)
        ReportViewer1.LocalReport.SetParameters(P_Tch_1)
        ReportViewer1.LocalReport.SetParameters(P_Tch_2)
        ReportViewer1.LocalReport.SetParameters(P_Tch_3)
        ReportViewer1.LocalReport.SetParameters(P_Mshr)
        ReportViewer1.LocalReport.SetParameters(P_Amm)
        ReportViewer1.LocalReport.SetParameters(P_sub1)
        ReportViewer1.LocalReport.SetParameters(P_sub2)
        ReportViewer1.LocalReport.SetParameters(P_Img)

        ReportViewer1.ResetPageSettings()
        ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
        ReportViewer1.RefreshReport()
    End Sub
End Class
