' Shows one of several local reports in print layout, built from module-level state set before the
' form loads. Load binds Rep_Dataset as DataSet1 and loads the definition named by Report_V. It
' then sets the parameters common to every report and the extra ones that only the named reports
' declare. For Rep_GMA_kshF.rdlc it also hooks mysubreport.
Imports Microsoft.Reporting.WinForms

Public Class F_Printer
    ''' <summary>
    ''' Runs for each subreport instance while the report renders, and hands every instance the same
    ''' Rep_Sub_Dataset table as its DataSet1, so each one sees the same rows.
    ''' </summary>
    Private Sub mysubreport(ByVal sender As Object, ByVal e As SubreportProcessingEventArgs)

        e.DataSources.Add(New ReportDataSource("DataSet1", Rep_Sub_Dataset))
    End Sub
    Private Sub F_Printer_Load(sender As Object, e As EventArgs) Handles Me.Load

        Dim P_jahah As New ReportParameter("P_jahah", jahah)
        Dim P_Mktab As New ReportParameter("P_Mktab", Maktab)
        Dim P_School As New ReportParameter("P_School", N_school)
        Dim P_Mdeer As New ReportParameter("P_Mdeer", N_Mdeer)
        Dim P_Tch_1 As New ReportParameter("P_Tch_1", Tcher_1)
        Dim P_Tch_2 As New ReportParameter("P_Tch_2", Tcher_2)
        Dim P_Tch_3 As New ReportParameter("P_Tch_3", Tcher_3)
        Dim P_Mshr As New ReportParameter("P_MshreF", MshreeF)
        Dim P_Amm As New ReportParameter("P_amm", Amm)
        Dim P_LLoc As New ReportParameter("LLoc", LLoc_v)
        Dim P_IN_date As New ReportParameter("IN_date", IN_date_v)
        Dim P_To_date As New ReportParameter("To_date", To_date_v)
        Dim P_FslDrase As New ReportParameter("P_FslDrase", P_FslDrase_v)

        Dim rd_s As New ReportDataSource("DataSet1", Rep_Dataset)
        ReportViewer1.LocalReport.DataSources.Clear()
        ReportViewer1.LocalReport.DataSources.Add(rd_s)
        ' Report_V must be the file name of an embedded .rdlc under the Mivatra root namespace,
        ' e.g. "Rep_TNdemNumber.rdlc" becomes "Mivatra.Rep_TNdemNumber.rdlc".
        ReportViewer1.LocalReport.ReportEmbeddedResource = "Mivatra." & Report_V
        ReportViewer1.LocalReport.EnableExternalImages = True
        ' Every report shown here must declare these ten parameters, because setting one the
        ' report lacks makes the call fail.
        ReportViewer1.LocalReport.SetParameters(P_jahah)
        ReportViewer1.LocalReport.SetParameters(P_Mktab)
        ReportViewer1.LocalReport.SetParameters(P_School)
        ReportViewer1.LocalReport.SetParameters(P_Mdeer)
        ReportViewer1.LocalReport.SetParameters(P_Tch_1)
        ReportViewer1.LocalReport.SetParameters(P_Tch_2)
        ReportViewer1.LocalReport.SetParameters(P_Tch_3)
        ReportViewer1.LocalReport.SetParameters(P_Mshr)
        ReportViewer1.LocalReport.SetParameters(P_Amm)
        ReportViewer1.LocalReport.SetParameters(P_FslDrase)
        ' LLoc, IN_date and To_date are set only for this report, so other reports need not
        ' declare them.
        If Report_V = "Rep_MONTKB_MofgtWlyamr.rdlc" Then
            ReportViewer1.LocalReport.SetParameters(P_LLoc)
            ReportViewer1.LocalReport.SetParameters(P_IN_date)
            ReportViewer1.LocalReport.SetParameters(P_To_date)
        End If
        If Report_V = "Rep_TNdemNumber.rdlc" Then
            Dim P_Shar As New ReportParameter("Shar", Shar_v)
            ReportViewer1.LocalReport.SetParameters(P_Shar)
        End If
        If Report_V = "Rep_GMA_kshF.rdlc" Then
            ' Added after the definition is set and before RefreshReport, so the handler is in
            ' place when the subreport is processed.
            AddHandler ReportViewer1.LocalReport.SubreportProcessing, AddressOf mysubreport
        End If


        ReportViewer1.ResetPageSettings()

        ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
        ReportViewer1.RefreshReport()

    End Sub

End Class
