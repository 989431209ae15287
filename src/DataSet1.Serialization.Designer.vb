Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tb_groupTeams() As Tb_groupTeamsDataTable
        Get
            Return Me.tableTb_groupTeams
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Teams_NshaT() As Teams_NshaTDataTable
        Get
            Return Me.tableTeams_NshaT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tab_GMAH_MHam() As Tab_GMAH_MHamDataTable
        Get
            Return Me.tableTab_GMAH_MHam
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSet1 = CType(MyBase.Clone,DataSet1)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableB_student = CType(MyBase.Tables("B_student"),B_studentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableB_student) Is Nothing) Then
                Me.tableB_student.InitVars
            End If
        End If
        Me.tableSFOF = CType(MyBase.Tables("SFOF"),SFOFDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSFOF) Is Nothing) Then
                Me.tableSFOF.InitVars
            End If
        End If
        Me.tablest_sofoof = CType(MyBase.Tables("st_sofoof"),st_sofoofDataTable)
        If (initTable = true) Then
            If (Not (Me.tablest_sofoof) Is Nothing) Then
                Me.tablest_sofoof.InitVars
            End If
        End If
        Me.tablest_student = CType(MyBase.Tables("st_student"),st_studentDataTable)
        If (initTable = true) Then
            If (Not (Me.tablest_student) Is Nothing) Then
                Me.tablest_student.InitVars
            End If
        End If
        Me.tablest_student_Mgr = CType(MyBase.Tables("st_student_Mgr"),st_student_MgrDataTable)
        If (initTable = true) Then
            If (Not (Me.tablest_student_Mgr) Is Nothing) Then
                Me.tablest_student_Mgr.InitVars
            End If
        End If
        Me.tableTab_chart = CType(MyBase.Tables("Tab_chart"),Tab_chartDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_chart) Is Nothing) Then
                Me.tableTab_chart.InitVars
            End If
        End If
        Me.tableTab_DOREE = CType(MyBase.Tables("Tab_DOREE"),Tab_DOREEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_DOREE) Is Nothing) Then
                Me.tableTab_DOREE.InitVars
            End If
        End If
        Me.tableTab_DOREE_SHROOT = CType(MyBase.Tables("Tab_DOREE_SHROOT"),Tab_DOREE_SHROOTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_DOREE_SHROOT) Is Nothing) Then
                Me.tableTab_DOREE_SHROOT.InitVars
            End If
        End If
        Me.tableTab_EKTBAR = CType(MyBase.Tables("Tab_EKTBAR"),Tab_EKTBARDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_EKTBAR) Is Nothing) Then
                Me.tableTab_EKTBAR.InitVars
            End If
        End If
        Me.tableTab_GMAH = CType(MyBase.Tables("Tab_GMAH"),Tab_GMAHDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_GMAH) Is Nothing) Then
                Me.tableTab_GMAH.InitVars
            End If
        End If
        Me.tableTab_Group = CType(MyBase.Tables("Tab_Group"),Tab_GroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_Group) Is Nothing) Then
                Me.tableTab_Group.InitVars
            End If
        End If
        Me.tableTab_Halat_Mrdi = CType(MyBase.Tables("Tab_Halat_Mrdi"),Tab_Halat_MrdiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_Halat_Mrdi) Is Nothing) Then
                Me.tableTab_Halat_Mrdi.InitVars
            End If
        End If
        Me.tableTab_Home = CType(MyBase.Tables("Tab_Home"),Tab_HomeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_Home) Is Nothing) Then
                Me.tableTab_Home.InitVars
            End If
        End If
        Me.tableTab_KOTAH = CType(MyBase.Tables("Tab_KOTAH"),Tab_KOTAHDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_KOTAH) Is Nothing) Then
                Me.tableTab_KOTAH.InitVars
            End If
        End If
        Me.tableTab_LIGAN = CType(MyBase.Tables("Tab_LIGAN"),Tab_LIGANDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_LIGAN) Is Nothing) Then
                Me.tableTab_LIGAN.InitVars
            End If
        End If
        Me.tableTab_MONTGB = CType(MyBase.Tables("Tab_MONTGB"),Tab_MONTGBDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_MONTGB) Is Nothing) Then
                Me.tableTab_MONTGB.InitVars
            End If
        End If
        Me.tableTab_Mrhalh = CType(MyBase.Tables("Tab_Mrhalh"),Tab_MrhalhDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_Mrhalh) Is Nothing) Then
                Me.tableTab_Mrhalh.InitVars
            End If
        End If
        Me.tableTab_NshT_Dakli = CType(MyBase.Tables("Tab_NshT_Dakli"),Tab_NshT_DakliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_NshT_Dakli) Is Nothing) Then
                Me.tableTab_NshT_Dakli.InitVars
            End If
        End If
        Me.tableTab_Number = CType(MyBase.Tables("Tab_Number"),Tab_NumberDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_Number) Is Nothing) Then
                Me.tableTab_Number.InitVars
            End If
        End If
        Me.tableTab_Out_mshRkh = CType(MyBase.Tables("Tab_Out_mshRkh"),Tab_Out_mshRkhDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_Out_mshRkh) Is Nothing) Then
                Me.tableTab_Out_mshRkh.InitVars
            End If
        End If
        Me.tableTab_PLAY_Number = CType(MyBase.Tables("Tab_PLAY_Number"),Tab_PLAY_NumberDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_PLAY_Number) Is Nothing) Then
                Me.tableTab_PLAY_Number.InitVars
            End If
        End If
        Me.tableTab_sgl_asnaf_ohad = CType(MyBase.Tables("Tab_sgl_asnaf_ohad"),Tab_sgl_asnaf_ohadDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_sgl_asnaf_ohad) Is Nothing) Then
                Me.tableTab_sgl_asnaf_ohad.InitVars
            End If
        End If
        Me.tableTab_sgl_Banwd_Msroof = CType(MyBase.Tables("Tab_sgl_Banwd_Msroof"),Tab_sgl_Banwd_MsroofDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_sgl_Banwd_Msroof) Is Nothing) Then
                Me.tableTab_sgl_Banwd_Msroof.InitVars
            End If
        End If
        Me.tableTab_sgl_Msroof = CType(MyBase.Tables("Tab_sgl_Msroof"),Tab_sgl_MsroofDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_sgl_Msroof) Is Nothing) Then
                Me.tableTab_sgl_Msroof.InitVars
            End If
        End If
        Me.tableTab_sgl_ohad = CType(MyBase.Tables("Tab_sgl_ohad"),Tab_sgl_ohadDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_sgl_ohad) Is Nothing) Then
                Me.tableTab_sgl_ohad.InitVars
            End If
        End If
        Me.tableTab_sgl_SDR = CType(MyBase.Tables("Tab_sgl_SDR"),Tab_sgl_SDRDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_sgl_SDR) Is Nothing) Then
                Me.tableTab_sgl_SDR.InitVars
            End If
        End If
        Me.tableTab_sgl_WRD = CType(MyBase.Tables("Tab_sgl_WRD"),Tab_sgl_WRDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_sgl_WRD) Is Nothing) Then
                Me.tableTab_sgl_WRD.InitVars
            End If
        End If
        Me.tabletab_T_FASL = CType(MyBase.Tables("tab_T_FASL"),tab_T_FASLDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletab_T_FASL) Is Nothing) Then
                Me.tabletab_T_FASL.InitVars
            End If
        End If
        Me.tableTab_T_MharhTsnef = CType(MyBase.Tables("Tab_T_MharhTsnef"),Tab_T_MharhTsnefDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_T_MharhTsnef) Is Nothing) Then
                Me.tableTab_T_MharhTsnef.InitVars
            End If
        End If
        Me.tabletab_T_Mhr = CType(MyBase.Tables("tab_T_Mhr"),tab_T_MhrDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletab_T_Mhr) Is Nothing) Then
                Me.tabletab_T_Mhr.InitVars
            End If
        End If
        Me.tableTab_teams = CType(MyBase.Tables("Tab_teams"),Tab_teamsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_teams) Is Nothing) Then
                Me.tableTab_teams.InitVars
            End If
        End If
        Me.tableTab_TGREER = CType(MyBase.Tables("Tab_TGREER"),Tab_TGREERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_TGREER) Is Nothing) Then
                Me.tableTab_TGREER.InitVars
            End If
        End If
        Me.tableTab_TS_alPLAY = CType(MyBase.Tables("Tab_TS_alPLAY"),Tab_TS_alPLAYDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_TS_alPLAY) Is Nothing) Then
                Me.tableTab_TS_alPLAY.InitVars
            End If
        End If
        Me.tableTab_TS_montkb = CType(MyBase.Tables("Tab_TS_montkb"),Tab_TS_montkbDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_TS_montkb) Is Nothing) Then
                Me.tableTab_TS_montkb.InitVars
            End If
        End If
        Me.tableTb_groupTeams = CType(MyBase.Tables("Tb_groupTeams"),Tb_groupTeamsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTb_groupTeams) Is Nothing) Then
                Me.tableTb_groupTeams.InitVars
            End If
        End If
        Me.tableTeams_NshaT = CType(MyBase.Tables("Teams_NshaT"),Teams_NshaTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTeams_NshaT) Is Nothing) Then
                Me.tableTeams_NshaT.InitVars
            End If
        End If
        Me.tableTab_GMAH_MHam = CType(MyBase.Tables("Tab_GMAH_MHam"),Tab_GMAH_MHamDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_GMAH_MHam) Is Nothing) Then
                Me.tableTab_GMAH_MHam.InitVars
            End If
        End If
        Me._relation_A7F40FAA_EE6C_40B9_B830_714A57E82B17_ = Me.Relations("{A7F40FAA-EE6C-40B9-B830-714A57E82B17}")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableB_student = New B_studentDataTable()
        MyBase.Tables.Add(Me.tableB_student)
        Me.tableSFOF = New SFOFDataTable()
        MyBase.Tables.Add(Me.tableSFOF)
        Me.tablest_sofoof = New st_sofoofDataTable()
        MyBase.Tables.Add(Me.tablest_sofoof)
        Me.tablest_student = New st_studentDataTable()
        MyBase.Tables.Add(Me.tablest_student)
        Me.tablest_student_Mgr = New st_student_MgrDataTable()
        MyBase.Tables.Add(Me.tablest_student_Mgr)
        Me.tableTab_chart = New Tab_chartDataTable()
        MyBase.Tables.Add(Me.tableTab_chart)
        Me.tableTab_DOREE = New Tab_DOREEDataTable()
        MyBase.Tables.Add(Me.tableTab_DOREE)
        Me.tableTab_DOREE_SHROOT = New Tab_DOREE_SHROOTDataTable()
        MyBase.Tables.Add(Me.tableTab_DOREE_SHROOT)
        Me.tableTab_EKTBAR = New Tab_EKTBARDataTable()
        MyBase.Tables.Add(Me.tableTab_EKTBAR)
        Me.tableTab_GMAH = New Tab_GMAHDataTable()
        MyBase.Tables.Add(Me.tableTab_GMAH)
        Me.tableTab_Group = New Tab_GroupDataTable()
        MyBase.Tables.Add(Me.tableTab_Group)
        Me.tableTab_Halat_Mrdi = New Tab_Halat_MrdiDataTable()
        MyBase.Tables.Add(Me.tableTab_Halat_Mrdi)
        Me.tableTab_Home = New Tab_HomeDataTable()
        MyBase.Tables.Add(Me.tableTab_Home)
        Me.tableTab_KOTAH = New Tab_KOTAHDataTable()
        MyBase.Tables.Add(Me.tableTab_KOTAH)
        Me.tableTab_LIGAN = New Tab_LIGANDataTable()
        MyBase.Tables.Add(Me.tableTab_LIGAN)
        Me.tableTab_MONTGB = New Tab_MONTGBDataTable()
        MyBase.Tables.Add(Me.tableTab_MONTGB)
        Me.tableTab_Mrhalh = New Tab_MrhalhDataTable()
        MyBase.Tables.Add(Me.tableTab_Mrhalh)
        Me.tableTab_NshT_Dakli = New Tab_NshT_DakliDataTable()
        MyBase.Tables.Add(Me.tableTab_NshT_Dakli)
        Me.tableTab_Number = New Tab_NumberDataTable()
        MyBase.Tables.Add(Me.tableTab_Number)
        Me.tableTab_Out_mshRkh = New Tab_Out_mshRkhDataTable()
        MyBase.Tables.Add(Me.tableTab_Out_mshRkh)
        Me.tableTab_PLAY_Number = New Tab_PLAY_NumberDataTable()
        MyBase.Tables.Add(Me.tableTab_PLAY_Number)
        Me.tableTab_sgl_asnaf_ohad = New Tab_sgl_asnaf_ohadDataTable()
        MyBase.Tables.Add(Me.tableTab_sgl_asnaf_ohad)
        Me.tableTab_sgl_Banwd_Msroof = New Tab_sgl_Banwd_MsroofDataTable()
        MyBase.Tables.Add(Me.tableTab_sgl_Banwd_Msroof)
        Me.tableTab_sgl_Msroof = New Tab_sgl_MsroofDataTable()
        MyBase.Tables.Add(Me.tableTab_sgl_Msroof)
        Me.tableTab_sgl_ohad = New Tab_sgl_ohadDataTable()
        MyBase.Tables.Add(Me.tableTab_sgl_ohad)
        Me.tableTab_sgl_SDR = New Tab_sgl_SDRDataTable()
        MyBase.Tables.Add(Me.tableTab_sgl_SDR)
        Me.tableTab_sgl_WRD = New Tab_sgl_WRDDataTable()
        MyBase.Tables.Add(Me.tableTab_sgl_WRD)
        Me.tabletab_T_FASL = New tab_T_FASLDataTable()
        MyBase.Tables.Add(Me.tabletab_T_FASL)
        Me.tableTab_T_MharhTsnef = New Tab_T_MharhTsnefDataTable()
        MyBase.Tables.Add(Me.tableTab_T_MharhTsnef)
        Me.tabletab_T_Mhr = New tab_T_MhrDataTable()
        MyBase.Tables.Add(Me.tabletab_T_Mhr)
        Me.tableTab_teams = New Tab_teamsDataTable()
        MyBase.Tables.Add(Me.tableTab_teams)
        Me.tableTab_TGREER = New Tab_TGREERDataTable()
        MyBase.Tables.Add(Me.tableTab_TGREER)
        Me.tableTab_TS_alPLAY = New Tab_TS_alPLAYDataTable()
        MyBase.Tables.Add(Me.tableTab_TS_alPLAY)
        Me.tableTab_TS_montkb = New Tab_TS_montkbDataTable()
        MyBase.Tables.Add(Me.tableTab_TS_montkb)
        Me.tableTb_groupTeams = New Tb_groupTeamsDataTable()
        MyBase.Tables.Add(Me.tableTb_groupTeams)
        Me.tableTeams_NshaT = New Teams_NshaTDataTable()
        MyBase.Tables.Add(Me.tableTeams_NshaT)
        Me.tableTab_GMAH_MHam = New Tab_GMAH_MHamDataTable()
        MyBase.Tables.Add(Me.tableTab_GMAH_MHam)
        Me._relation_A7F40FAA_EE6C_40B9_B830_714A57E82B17_ = New Global.System.Data.DataRelation("{A7F40FAA-EE6C-40B9-B830-714A57E82B17}", New Global.System.Data.DataColumn() {Me.tableTab_GMAH.Name_GmahColumn}, New Global.System.Data.DataColumn() {Me.tableTab_GMAH_MHam.Name_gmahColumn}, false)
        Me.Relations.Add(Me._relation_A7F40FAA_EE6C_40B9_B830_714A57E82B17_)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeB_student() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSFOF() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializest_sofoof() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializest_student() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializest_student_Mgr() As Boolean
        Return false
    End Function
    
End Class
