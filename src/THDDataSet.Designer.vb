'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("THDDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class THDDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableT_mmhrat_mg As T_mmhrat_mgDataTable
    
    Private tableTab_Local As Tab_LocalDataTable
    
    Private tableTab_Report As Tab_ReportDataTable
    
    Private tableTab_SAF As Tab_SAFDataTable
    
    Private tableTab_Steps_MharaT As Tab_Steps_MharaTDataTable
    
    Private tableTH_EHma As TH_EHmaDataTable
    
    Private tableTH_HDF As TH_HDFDataTable
    
    Private tableTH_SLoob As TH_SLoobDataTable
    
    Private tableTH_TNdem As TH_TNdemDataTable
    
    Private tableTH_Tools As TH_ToolsDataTable
    
    Private tableTwzia_mnhj As Twzia_mnhjDataTable
    
    Private tableTwzia_mnhj_Mg As Twzia_mnhj_MgDataTable
    
    Private tableTHDEER As THDEERDataTable
    
    Private tableTHDEER_mgr As THDEER_mgrDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("T_mmhrat_mg")) Is Nothing) Then
                MyBase.Tables.Add(New T_mmhrat_mgDataTable(ds.Tables("T_mmhrat_mg")))
            End If
            If (Not (ds.Tables("Tab_Local")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_LocalDataTable(ds.Tables("Tab_Local")))
            End If
            If (Not (ds.Tables("Tab_Report")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_ReportDataTable(ds.Tables("Tab_Report")))
            End If
            If (Not (ds.Tables("Tab_SAF")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_SAFDataTable(ds.Tables("Tab_SAF")))
            End If
            If (Not (ds.Tables("Tab_Steps_MharaT")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_Steps_MharaTDataTable(ds.Tables("Tab_Steps_MharaT")))
            End If
            If (Not (ds.Tables("TH_EHma")) Is Nothing) Then
                MyBase.Tables.Add(New TH_EHmaDataTable(ds.Tables("TH_EHma")))
            End If
            If (Not (ds.Tables("TH_HDF")) Is Nothing) Then
                MyBase.Tables.Add(New TH_HDFDataTable(ds.Tables("TH_HDF")))
            End If
            If (Not (ds.Tables("TH_SLoob")) Is Nothing) Then
                MyBase.Tables.Add(New TH_SLoobDataTable(ds.Tables("TH_SLoob")))
            End If
            If (Not (ds.Tables("TH_TNdem")) Is Nothing) Then
                MyBase.Tables.Add(New TH_TNdemDataTable(ds.Tables("TH_TNdem")))
            End If
            If (Not (ds.Tables("TH_Tools")) Is Nothing) Then
                MyBase.Tables.Add(New TH_ToolsDataTable(ds.Tables("TH_Tools")))
            End If
            If (Not (ds.Tables("Twzia_mnhj")) Is Nothing) Then
                MyBase.Tables.Add(New Twzia_mnhjDataTable(ds.Tables("Twzia_mnhj")))
            End If
            If (Not (ds.Tables("Twzia_mnhj_Mg")) Is Nothing) Then
                MyBase.Tables.Add(New Twzia_mnhj_MgDataTable(ds.Tables("Twzia_mnhj_Mg")))
            End If
            If (Not (ds.Tables("THDEER")) Is Nothing) Then
                MyBase.Tables.Add(New THDEERDataTable(ds.Tables("THDEER")))
            End If
            If (Not (ds.Tables("THDEER_mgr")) Is Nothing) Then
                MyBase.Tables.Add(New THDEER_mgrDataTable(ds.Tables("THDEER_mgr")))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_mmhrat_mg() As T_mmhrat_mgDataTable
        Get
            Return Me.tableT_mmhrat_mg
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tab_Local() As Tab_LocalDataTable
        Get
            Return Me.tableTab_Local
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tab_Report() As Tab_ReportDataTable
        Get
            Return Me.tableTab_Report
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tab_SAF() As Tab_SAFDataTable
        Get
            Return Me.tableTab_SAF
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tab_Steps_MharaT() As Tab_Steps_MharaTDataTable
        Get
            Return Me.tableTab_Steps_MharaT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TH_EHma() As TH_EHmaDataTable
        Get
            Return Me.tableTH_EHma
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TH_HDF() As TH_HDFDataTable
        Get
            Return Me.tableTH_HDF
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TH_SLoob() As TH_SLoobDataTable
        Get
            Return Me.tableTH_SLoob
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TH_TNdem() As TH_TNdemDataTable
        Get
            Return Me.tableTH_TNdem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TH_Tools() As TH_ToolsDataTable
        Get
            Return Me.tableTH_Tools
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Twzia_mnhj() As Twzia_mnhjDataTable
        Get
            Return Me.tableTwzia_mnhj
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Twzia_mnhj_Mg() As Twzia_mnhj_MgDataTable
        Get
            Return Me.tableTwzia_mnhj_Mg
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property THDEER() As THDEERDataTable
        Get
            Return Me.tableTHDEER
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property THDEER_mgr() As THDEER_mgrDataTable
        Get
            Return Me.tableTHDEER_mgr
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
        Dim cln As THDDataSet = CType(MyBase.Clone,THDDataSet)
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
            If (Not (ds.Tables("T_mmhrat_mg")) Is Nothing) Then
                MyBase.Tables.Add(New T_mmhrat_mgDataTable(ds.Tables("T_mmhrat_mg")))
            End If
            If (Not (ds.Tables("Tab_Local")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_LocalDataTable(ds.Tables("Tab_Local")))
            End If
            If (Not (ds.Tables("Tab_Report")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_ReportDataTable(ds.Tables("Tab_Report")))
            End If
            If (Not (ds.Tables("Tab_SAF")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_SAFDataTable(ds.Tables("Tab_SAF")))
            End If
            If (Not (ds.Tables("Tab_Steps_MharaT")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_Steps_MharaTDataTable(ds.Tables("Tab_Steps_MharaT")))
            End If
            If (Not (ds.Tables("TH_EHma")) Is Nothing) Then
                MyBase.Tables.Add(New TH_EHmaDataTable(ds.Tables("TH_EHma")))
            End If
            If (Not (ds.Tables("TH_HDF")) Is Nothing) Then
                MyBase.Tables.Add(New TH_HDFDataTable(ds.Tables("TH_HDF")))
            End If
            If (Not (ds.Tables("TH_SLoob")) Is Nothing) Then
                MyBase.Tables.Add(New TH_SLoobDataTable(ds.Tables("TH_SLoob")))
            End If
            If (Not (ds.Tables("TH_TNdem")) Is Nothing) Then
                MyBase.Tables.Add(New TH_TNdemDataTable(ds.Tables("TH_TNdem")))
            End If
            If (Not (ds.Tables("TH_Tools")) Is Nothing) Then
                MyBase.Tables.Add(New TH_ToolsDataTable(ds.Tables("TH_Tools")))
            End If
            If (Not (ds.Tables("Twzia_mnhj")) Is Nothing) Then
                MyBase.Tables.Add(New Twzia_mnhjDataTable(ds.Tables("Twzia_mnhj")))
            End If
            If (Not (ds.Tables("Twzia_mnhj_Mg")) Is Nothing) Then
                MyBase.Tables.Add(New Twzia_mnhj_MgDataTable(ds.Tables("Twzia_mnhj_Mg")))
            End If
            If (Not (ds.Tables("THDEER")) Is Nothing) Then
                MyBase.Tables.Add(New THDEERDataTable(ds.Tables("THDEER")))
            End If
            If (Not (ds.Tables("THDEER_mgr")) Is Nothing) Then
                MyBase.Tables.Add(New THDEER_mgrDataTable(ds.Tables("THDEER_mgr")))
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
        Me.tableT_mmhrat_mg = CType(MyBase.Tables("T_mmhrat_mg"),T_mmhrat_mgDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_mmhrat_mg) Is Nothing) Then
                Me.tableT_mmhrat_mg.InitVars
            End If
        End If
        Me.tableTab_Local = CType(MyBase.Tables("Tab_Local"),Tab_LocalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_Local) Is Nothing) Then
                Me.tableTab_Local.InitVars
            End If
        End If
        Me.tableTab_Report = CType(MyBase.Tables("Tab_Report"),Tab_ReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_Report) Is Nothing) Then
                Me.tableTab_Report.InitVars
            End If
        End If
        Me.tableTab_SAF = CType(MyBase.Tables("Tab_SAF"),Tab_SAFDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_SAF) Is Nothing) Then
                Me.tableTab_SAF.InitVars
            End If
        End If
        Me.tableTab_Steps_MharaT = CType(MyBase.Tables("Tab_Steps_MharaT"),Tab_Steps_MharaTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_Steps_MharaT) Is Nothing) Then
                Me.tableTab_Steps_MharaT.InitVars
            End If
        End If
        Me.tableTH_EHma = CType(MyBase.Tables("TH_EHma"),TH_EHmaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTH_EHma) Is Nothing) Then
                Me.tableTH_EHma.InitVars
            End If
        End If
        Me.tableTH_HDF = CType(MyBase.Tables("TH_HDF"),TH_HDFDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTH_HDF) Is Nothing) Then
                Me.tableTH_HDF.InitVars
            End If
        End If
        Me.tableTH_SLoob = CType(MyBase.Tables("TH_SLoob"),TH_SLoobDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTH_SLoob) Is Nothing) Then
                Me.tableTH_SLoob.InitVars
            End If
        End If
        Me.tableTH_TNdem = CType(MyBase.Tables("TH_TNdem"),TH_TNdemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTH_TNdem) Is Nothing) Then
                Me.tableTH_TNdem.InitVars
            End If
        End If
        Me.tableTH_Tools = CType(MyBase.Tables("TH_Tools"),TH_ToolsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTH_Tools) Is Nothing) Then
                Me.tableTH_Tools.InitVars
            End If
        End If
        Me.tableTwzia_mnhj = CType(MyBase.Tables("Twzia_mnhj"),Twzia_mnhjDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTwzia_mnhj) Is Nothing) Then
                Me.tableTwzia_mnhj.InitVars
            End If
        End If
        Me.tableTwzia_mnhj_Mg = CType(MyBase.Tables("Twzia_mnhj_Mg"),Twzia_mnhj_MgDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTwzia_mnhj_Mg) Is Nothing) Then
                Me.tableTwzia_mnhj_Mg.InitVars
            End If
        End If
        Me.tableTHDEER = CType(MyBase.Tables("THDEER"),THDEERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTHDEER) Is Nothing) Then
                Me.tableTHDEER.InitVars
            End If
        End If
        Me.tableTHDEER_mgr = CType(MyBase.Tables("THDEER_mgr"),THDEER_mgrDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTHDEER_mgr) Is Nothing) Then
                Me.tableTHDEER_mgr.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "THDDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/THDDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableT_mmhrat_mg = New T_mmhrat_mgDataTable()
        MyBase.Tables.Add(Me.tableT_mmhrat_mg)
        Me.tableTab_Local = New Tab_LocalDataTable()
        MyBase.Tables.Add(Me.tableTab_Local)
        Me.tableTab_Report = New Tab_ReportDataTable()
        MyBase.Tables.Add(Me.tableTab_Report)
        Me.tableTab_SAF = New Tab_SAFDataTable()
        MyBase.Tables.Add(Me.tableTab_SAF)
        Me.tableTab_Steps_MharaT = New Tab_Steps_MharaTDataTable()
        MyBase.Tables.Add(Me.tableTab_Steps_MharaT)
        Me.tableTH_EHma = New TH_EHmaDataTable()
        MyBase.Tables.Add(Me.tableTH_EHma)
        Me.tableTH_HDF = New TH_HDFDataTable()
        MyBase.Tables.Add(Me.tableTH_HDF)
        Me.tableTH_SLoob = New TH_SLoobDataTable()
        MyBase.Tables.Add(Me.tableTH_SLoob)
        Me.tableTH_TNdem = New TH_TNdemDataTable()
        MyBase.Tables.Add(Me.tableTH_TNdem)
        Me.tableTH_Tools = New TH_ToolsDataTable()
        MyBase.Tables.Add(Me.tableTH_Tools)
        Me.tableTwzia_mnhj = New Twzia_mnhjDataTable()
        MyBase.Tables.Add(Me.tableTwzia_mnhj)
        Me.tableTwzia_mnhj_Mg = New Twzia_mnhj_MgDataTable()
        MyBase.Tables.Add(Me.tableTwzia_mnhj_Mg)
        Me.tableTHDEER = New THDEERDataTable()
        MyBase.Tables.Add(Me.tableTHDEER)
        Me.tableTHDEER_mgr = New THDEER_mgrDataTable()
        MyBase.Tables.Add(Me.tableTHDEER_mgr)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeT_mmhrat_mg() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTab_Local() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTab_Report() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTab_SAF() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTab_Steps_MharaT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTH_EHma() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTH_HDF() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTH_SLoob() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTH_TNdem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTH_Tools() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTwzia_mnhj() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTwzia_mnhj_Mg() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTHDEER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTHDEER_mgr() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
