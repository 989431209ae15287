<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategory("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet1"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet

    Private tableB_student As B_studentDataTable

    Private tableSFOF As SFOFDataTable

    Private tablest_sofoof As st_sofoofDataTable

    Private tablest_student As st_studentDataTable

    Private tablest_student_Mgr As st_student_MgrDataTable

    Private tableTab_chart As Tab_chartDataTable

    Private tableTab_DOREE As Tab_DOREEDataTable

    Private tableTab_DOREE_SHROOT As Tab_DOREE_SHROOTDataTable

    Private tableTab_EKTBAR As Tab_EKTBARDataTable

    Private tableTab_GMAH As Tab_GMAHDataTable

    Private tableTab_Group As Tab_GroupDataTable

    Private tableTab_Halat_Mrdi As Tab_Halat_MrdiDataTable

    Private tableTab_Home As Tab_HomeDataTable

    Private tableTab_KOTAH As Tab_KOTAHDataTable

    Private tableTab_LIGAN As Tab_LIGANDataTable

    Private tableTab_MONTGB As Tab_MONTGBDataTable

    Private tableTab_Mrhalh As Tab_MrhalhDataTable

    Private tableTab_NshT_Dakli As Tab_NshT_DakliDataTable

    Private tableTab_Number As Tab_NumberDataTable

    Private tableTab_Out_mshRkh As Tab_Out_mshRkhDataTable

    Private tableTab_PLAY_Number As Tab_PLAY_NumberDataTable

    Private tableTab_sgl_asnaf_ohad As Tab_sgl_asnaf_ohadDataTable

    Private tableTab_sgl_Banwd_Msroof As Tab_sgl_Banwd_MsroofDataTable

    Private tableTab_sgl_Msroof As Tab_sgl_MsroofDataTable

    Private tableTab_sgl_ohad As Tab_sgl_ohadDataTable

    Private tableTab_sgl_SDR As Tab_sgl_SDRDataTable

    Private tableTab_sgl_WRD As Tab_sgl_WRDDataTable

    Private tabletab_T_FASL As tab_T_FASLDataTable

    Private tableTab_T_MharhTsnef As Tab_T_MharhTsnefDataTable

    Private tabletab_T_Mhr As tab_T_MhrDataTable

    Private tableTab_teams As Tab_teamsDataTable

    Private tableTab_TGREER As Tab_TGREERDataTable

    Private tableTab_TS_alPLAY As Tab_TS_alPLAYDataTable

    Private tableTab_TS_montkb As Tab_TS_montkbDataTable

    Private tableTb_groupTeams As Tb_groupTeamsDataTable

    Private tableTeams_NshaT As Teams_NshaTDataTable

    Private tableTab_GMAH_MHam As Tab_GMAH_MHamDataTable

    Private _relation_A7F40FAA_EE6C_40B9_B830_714A57E82B17_ As Global.System.Data.DataRelation

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("B_student")) Is Nothing) Then
                MyBase.Tables.Add(New B_studentDataTable(ds.Tables("B_student")))
            End If
            If (Not (ds.Tables("SFOF")) Is Nothing) Then
                MyBase.Tables.Add(New SFOFDataTable(ds.Tables("SFOF")))
            End If
            If (Not (ds.Tables("st_sofoof")) Is Nothing) Then
                MyBase.Tables.Add(New st_sofoofDataTable(ds.Tables("st_sofoof")))
            End If
            If (Not (ds.Tables("st_student")) Is Nothing) Then
                MyBase.Tables.Add(New st_studentDataTable(ds.Tables("st_student")))
            End If
            If (Not (ds.Tables("st_student_Mgr")) Is Nothing) Then
                MyBase.Tables.Add(New st_student_MgrDataTable(ds.Tables("st_student_Mgr")))
            End If
            If (Not (ds.Tables("Tab_chart")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_chartDataTable(ds.Tables("Tab_chart")))
            End If
            If (Not (ds.Tables("Tab_DOREE")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_DOREEDataTable(ds.Tables("Tab_DOREE")))
            End If
            If (Not (ds.Tables("Tab_DOREE_SHROOT")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_DOREE_SHROOTDataTable(ds.Tables("Tab_DOREE_SHROOT")))
            End If
            If (Not (ds.Tables("Tab_EKTBAR")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_EKTBARDataTable(ds.Tables("Tab_EKTBAR")))
            End If
            If (Not (ds.Tables("Tab_GMAH")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_GMAHDataTable(ds.Tables("Tab_GMAH")))
            End If
            If (Not (ds.Tables("Tab_Group")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_GroupDataTable(ds.Tables("Tab_Group")))
            End If
            If (Not (ds.Tables("Tab_Halat_Mrdi")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_Halat_MrdiDataTable(ds.Tables("Tab_Halat_Mrdi")))
            End If
            If (Not (ds.Tables("Tab_Home")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_HomeDataTable(ds.Tables("Tab_Home")))
            End If
            If (Not (ds.Tables("Tab_KOTAH")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_KOTAHDataTable(ds.Tables("Tab_KOTAH")))
            End If
            If (Not (ds.Tables("Tab_LIGAN")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_LIGANDataTable(ds.Tables("Tab_LIGAN")))
            End If
            If (Not (ds.Tables("Tab_MONTGB")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_MONTGBDataTable(ds.Tables("Tab_MONTGB")))
            End If
            If (Not (ds.Tables("Tab_Mrhalh")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_MrhalhDataTable(ds.Tables("Tab_Mrhalh")))
            End If
            If (Not (ds.Tables("Tab_NshT_Dakli")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_NshT_DakliDataTable(ds.Tables("Tab_NshT_Dakli")))
            End If
            If (Not (ds.Tables("Tab_Number")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_NumberDataTable(ds.Tables("Tab_Number")))
            End If
            If (Not (ds.Tables("Tab_Out_mshRkh")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_Out_mshRkhDataTable(ds.Tables("Tab_Out_mshRkh")))
            End If
            If (Not (ds.Tables("Tab_PLAY_Number")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_PLAY_NumberDataTable(ds.Tables("Tab_PLAY_Number")))
            End If
            If (Not (ds.Tables("Tab_sgl_asnaf_ohad")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_sgl_asnaf_ohadDataTable(ds.Tables("Tab_sgl_asnaf_ohad")))
            End If
            If (Not (ds.Tables("Tab_sgl_Banwd_Msroof")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_sgl_Banwd_MsroofDataTable(ds.Tables("Tab_sgl_Banwd_Msroof")))
            End If
            If (Not (ds.Tables("Tab_sgl_Msroof")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_sgl_MsroofDataTable(ds.Tables("Tab_sgl_Msroof")))
            End If
            If (Not (ds.Tables("Tab_sgl_ohad")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_sgl_ohadDataTable(ds.Tables("Tab_sgl_ohad")))
            End If
            If (Not (ds.Tables("Tab_sgl_SDR")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_sgl_SDRDataTable(ds.Tables("Tab_sgl_SDR")))
            End If
            If (Not (ds.Tables("Tab_sgl_WRD")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_sgl_WRDDataTable(ds.Tables("Tab_sgl_WRD")))
            End If
            If (Not (ds.Tables("tab_T_FASL")) Is Nothing) Then
                MyBase.Tables.Add(New tab_T_FASLDataTable(ds.Tables("tab_T_FASL")))
            End If
            If (Not (ds.Tables("Tab_T_MharhTsnef")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_T_MharhTsnefDataTable(ds.Tables("Tab_T_MharhTsnef")))
            End If
            If (Not (ds.Tables("tab_T_Mhr")) Is Nothing) Then
                MyBase.Tables.Add(New tab_T_MhrDataTable(ds.Tables("tab_T_Mhr")))
            End If
            If (Not (ds.Tables("Tab_teams")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_teamsDataTable(ds.Tables("Tab_teams")))
            End If
            If (Not (ds.Tables("Tab_TGREER")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_TGREERDataTable(ds.Tables("Tab_TGREER")))
            End If
            If (Not (ds.Tables("Tab_TS_alPLAY")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_TS_alPLAYDataTable(ds.Tables("Tab_TS_alPLAY")))
            End If
            If (Not (ds.Tables("Tab_TS_montkb")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_TS_montkbDataTable(ds.Tables("Tab_TS_montkb")))
            End If
            If (Not (ds.Tables("Tb_groupTeams")) Is Nothing) Then
                MyBase.Tables.Add(New Tb_groupTeamsDataTable(ds.Tables("Tb_groupTeams")))
            End If
            If (Not (ds.Tables("Teams_NshaT")) Is Nothing) Then
                MyBase.Tables.Add(New Teams_NshaTDataTable(ds.Tables("Teams_NshaT")))
            End If
            If (Not (ds.Tables("Tab_GMAH_MHam")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_GMAH_MHamDataTable(ds.Tables("Tab_GMAH_MHam")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property B_student() As B_studentDataTable
        Get
            Return Me.tableB_student
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property SFOF() As SFOFDataTable
        Get
            Return Me.tableSFOF
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property st_sofoof() As st_sofoofDataTable
        Get
            Return Me.tablest_sofoof
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property st_student() As st_studentDataTable
        Get
            Return Me.tablest_student
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property st_student_Mgr() As st_student_MgrDataTable
        Get
            Return Me.tablest_student_Mgr
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Tab_chart() As Tab_chartDataTable
        Get
            Return Me.tableTab_chart
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Tab_DOREE() As Tab_DOREEDataTable
        Get
            Return Me.tableTab_DOREE
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Tab_DOREE_SHROOT() As Tab_DOREE_SHROOTDataTable
        Get
            Return Me.tableTab_DOREE_SHROOT
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Tab_EKTBAR() As Tab_EKTBARDataTable
        Get
            Return Me.tableTab_EKTBAR
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Tab_GMAH() As Tab_GMAHDataTable
        Get
            Return Me.tableTab_GMAH
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Tab_Group() As Tab_GroupDataTable
        Get
            Return Me.tableTab_Group
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Tab_Halat_Mrdi() As Tab_Halat_MrdiDataTable
        Get
            Return Me.tableTab_Halat_Mrdi
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Tab_Home() As Tab_HomeDataTable
        Get
            Return Me.tableTab_Home
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Tab_KOTAH() As Tab_KOTAHDataTable
        Get
            Return Me.tableTab_KOTAH
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Tab_LIGAN() As Tab_LIGANDataTable
        Get
            Return Me.tableTab_LIGAN
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Tab_MONTGB() As Tab_MONTGBDataTable
        Get
            Return Me.tableTab_MONTGB
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Tab_Mrhalh() As Tab_MrhalhDataTable
        Get
            Return Me.tableTab_Mrhalh
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Tab_NshT_Dakli() As Tab_NshT_DakliDataTable
        Get
            Return Me.tableTab_NshT_Dakli
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Tab_Number() As Tab_NumberDataTable
        Get
            Return Me.tableTab_Number
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Tab_Out_mshRkh() As Tab_Out_mshRkhDataTable
        Get
            Return Me.tableTab_Out_mshRkh
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Tab_PLAY_Number() As Tab_PLAY_NumberDataTable
        Get
            Return Me.tableTab_PLAY_Number
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Tab_sgl_asnaf_ohad() As Tab_sgl_asnaf_ohadDataTable
        Get
            Return Me.tableTab_sgl_asnaf_ohad
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Tab_sgl_Banwd_Msroof() As Tab_sgl_Banwd_MsroofDataTable
        Get
            Return Me.tableTab_sgl_Banwd_Msroof
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Tab_sgl_Msroof() As Tab_sgl_MsroofDataTable
        Get
            Return Me.tableTab_sgl_Msroof
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Tab_sgl_ohad() As Tab_sgl_ohadDataTable
        Get
            Return Me.tableTab_sgl_ohad
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Tab_sgl_SDR() As Tab_sgl_SDRDataTable
        Get
            Return Me.tableTab_sgl_SDR
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Tab_sgl_WRD() As Tab_sgl_WRDDataTable
        Get
            Return Me.tableTab_sgl_WRD
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property tab_T_FASL() As tab_T_FASLDataTable
        Get
            Return Me.tabletab_T_FASL
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Tab_T_MharhTsnef() As Tab_T_MharhTsnefDataTable
        Get
            Return Me.tableTab_T_MharhTsnef
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property tab_T_Mhr() As tab_T_MhrDataTable
        Get
            Return Me.tabletab_T_Mhr
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Tab_teams() As Tab_teamsDataTable
        Get
            Return Me.tableTab_teams
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Tab_TGREER() As Tab_TGREERDataTable
        Get
            Return Me.tableTab_TGREER
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Tab_TS_alPLAY() As Tab_TS_alPLAYDataTable
        Get
            Return Me.tableTab_TS_alPLAY
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Tab_TS_montkb() As Tab_TS_montkbDataTable
        Get
            Return Me.tableTab_TS_montkb
        End Get
    End Property

End Class
