' Module-level state shared by the report forms: Report_V, the two data tables and the strings
' that become report parameters. Tab_Hom_Lod fills the school and staff strings from Elnetra.mdb.
Imports System.Data.OleDb

Module Module1_Report_Mtgyr
    Public Report_V As String = ""
    Public Rep_Dataset As New DataTable
    Public Rep_Sub_Dataset As New DataTable
    Public jahah As String = ""
    Public Maktab As String = ""
    Public N_school As String = ""
    Public N_Mdeer As String = ""
    Public Tcher_1 As String = ""
    Public Tcher_2 As String = ""
    Public Tcher_3 As String = ""
    Public MshreeF As String = ""
    Public MrhalH As String = ""
    Public Amm As String = ""

    Public LLoc_v As String = ""
    Public IN_date_v As String = ""
    Public To_date_v As String = ""

    Public sub1_Glaf As String = ""
    Public sub2_Glaf As String = ""
    Public Img_Glaf As String = ""
    Public Shar_v As String = ""

    Public P_FslDrase_v As String = ""
    Public Sub Tab_Hom_Lod()
        Dim tbl_hm As New DataTable
        ' The indexes below follow this SELECT's column order, so any column added or moved here
        ' must be matched there.
        Dim dpA_tbl_hm As New OleDbDataAdapter("SELECT aljehah, alwzarh, name_sch, name_manager, name_teacher, name_teacher2, name_teacher3, MOSHREEF_name, aam, MRhalh FROM Tab_Home WHERE (((Tab_Home.Tab_id)=1));", connString)
        dpA_tbl_hm.Fill(tbl_hm)
        ' Throws when no Tab_id 1 row exists, or when a field is null, since a null cannot become
        ' a String.
        jahah = tbl_hm.Rows(0)(0)
        Maktab = tbl_hm.Rows(0)(1)
        N_school = tbl_hm.Rows(0)(2)
        N_Mdeer = tbl_hm.Rows(0)(3)
        Tcher_1 = tbl_hm.Rows(0)(4)
        Tcher_2 = tbl_hm.Rows(0)(5)
        Tcher_3 = tbl_hm.Rows(0)(6)
        MshreeF = tbl_hm.Rows(0)(7)
        Amm = tbl_hm.Rows(0)(8)
        MrhalH = tbl_hm.Rows(0)(9)

    End Sub
End Module
