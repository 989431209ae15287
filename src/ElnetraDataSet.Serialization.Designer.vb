Option Strict Off
Option Explicit On

Partial Public Class ElnetraDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tab_sgl_Msroof() As Tab_sgl_MsroofDataTable
        Get
            Return Me.tableTab_sgl_Msroof
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tab_sgl_ohad() As Tab_sgl_ohadDataTable
        Get
            Return Me.tableTab_sgl_ohad
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tab_sgl_SDR() As Tab_sgl_SDRDataTable
        Get
            Return Me.tableTab_sgl_SDR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tab_sgl_WRD() As Tab_sgl_WRDDataTable
        Get
            Return Me.tableTab_sgl_WRD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tab_T_FASL() As tab_T_FASLDataTable
        Get
            Return Me.tabletab_T_FASL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tab_T_MharhTsnef() As Tab_T_MharhTsnefDataTable
        Get
            Return Me.tableTab_T_MharhTsnef
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tab_T_Mhr() As tab_T_MhrDataTable
        Get
            Return Me.tabletab_T_Mhr
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tab_teams() As Tab_teamsDataTable
        Get
            Return Me.tableTab_teams
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tab_TGREER() As Tab_TGREERDataTable
        Get
            Return Me.tableTab_TGREER
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tab_TS_alPLAY() As Tab_TS_alPLAYDataTable
        Get
            Return Me.tableTab_TS_alPLAY
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tab_TS_montkb() As Tab_TS_montkbDataTable
        Get
            Return Me.tableTab_TS_montkb
        End Get
    End Property
    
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
    Public ReadOnly Property المهارات() As المهاراتDataTable
        Get
            Return Me.tableالمهارات
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ج_المجالات() As ج_المجالاتDataTable
        Get
            Return Me.tableج_المجالات
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ج_توزيع_المنهج() As ج_توزيع_المنهجDataTable
        Get
            Return Me.tableج_توزيع_المنهج
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ج_ملف_إنجاز_المعلم() As ج_ملف_إنجاز_المعلمDataTable
        Get
            Return Me.tableج_ملف_إنجاز_المعلم
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ج_موهبة() As ج_موهبةDataTable
        Get
            Return Me.tableج_موهبة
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
        Dim cln As ElnetraDataSet = CType(MyBase.Clone,ElnetraDataSet)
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
            If (Not (ds.Tables("MSysAccessXML")) Is Nothing) Then
                MyBase.Tables.Add(New MSysAccessXMLDataTable(ds.Tables("MSysAccessXML")))
            End If
            If (Not (ds.Tables("MSysNameMap")) Is Nothing) Then
                MyBase.Tables.Add(New MSysNameMapDataTable(ds.Tables("MSysNameMap")))
            End If
            If (Not (ds.Tables("MSysResources")) Is Nothing) Then
                MyBase.Tables.Add(New MSysResourcesDataTable(ds.Tables("MSysResources")))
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
            If (Not (ds.Tables("Tab_GMAH_MHam")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_GMAH_MHamDataTable(ds.Tables("Tab_GMAH_MHam")))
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
            If (Not (ds.Tables("Tab_Report")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_ReportDataTable(ds.Tables("Tab_Report")))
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
            If (Not (ds.Tables("المهارات")) Is Nothing) Then
                MyBase.Tables.Add(New المهاراتDataTable(ds.Tables("المهارات")))
            End If
            If (Not (ds.Tables("ج_المجالات")) Is Nothing) Then
                MyBase.Tables.Add(New ج_المجالاتDataTable(ds.Tables("ج_المجالات")))
            End If
            If (Not (ds.Tables("ج_توزيع_المنهج")) Is Nothing) Then
                MyBase.Tables.Add(New ج_توزيع_المنهجDataTable(ds.Tables("ج_توزيع_المنهج")))
            End If
            If (Not (ds.Tables("ج_ملف_إنجاز_المعلم")) Is Nothing) Then
                MyBase.Tables.Add(New ج_ملف_إنجاز_المعلمDataTable(ds.Tables("ج_ملف_إنجاز_المعلم")))
            End If
            If (Not (ds.Tables("ج_موهبة")) Is Nothing) Then
                MyBase.Tables.Add(New ج_موهبةDataTable(ds.Tables("ج_موهبة")))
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
    
End Class
