Option Strict Off
Option Explicit On

Partial Public Class ElnetraDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class st_sofoofDataTable
        Inherits Global.System.Data.TypedTableBase(Of st_sofoofRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tusdayhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntusdayh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property wensdayhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwensdayh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property momtazColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmomtaz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vgoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvgood
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property good1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngood1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property magboolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmagbool
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ektebarsh1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnektebarsh1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ektebarsh2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnektebarsh2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mekmalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmekmal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mnajahColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmnajah
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dmasmoohColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndmasmooh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property to_safColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnto_saf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property JLOS_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJLOS_START
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MAD_COUNT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAD_COUNT1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MAD_NESBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAD_NESB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property edit_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnedit_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TESTNOWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTESTNOW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property m_takhsosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_takhsos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property m_amalyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_amaly
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property is_ProfessionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnis_Profession
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As st_sofoofRow
            Get
                Return CType(Me.Rows(index),st_sofoofRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event st_sofoofRowChanging As st_sofoofRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event st_sofoofRowChanged As st_sofoofRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event st_sofoofRowDeleting As st_sofoofRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event st_sofoofRowDeleted As st_sofoofRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addst_sofoofRow(ByVal row As st_sofoofRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addst_sofoofRow(ByVal alsaf As Short, ByVal safname As String, ByVal marhl As Integer, ByVal fsolcount As Short, ByVal satrdayh As Short, ByVal sundayh As Short, ByVal mondayh As Short, ByVal tusdayh As Short, ByVal wensdayh As Short, ByVal momtaz As Single, ByVal vgood As Single, ByVal good1 As Single, ByVal magbool As Single, ByVal ektebarsh1 As Short, ByVal ektebarsh2 As Short, ByVal mekmal As Short, ByVal mnajah As Short, ByVal dmasmooh As Short, ByVal to_saf As Integer, ByVal JLOS_START As Integer, ByVal MAD_COUNT1 As Short, ByVal MAD_NESB As Single, ByVal edit_NO As Integer, ByVal TESTNOW As Short, ByVal m_takhsos As Short, ByVal m_amaly As Short, ByVal is_Profession As Short) As st_sofoofRow
            Dim rowst_sofoofRow As st_sofoofRow = CType(Me.NewRow,st_sofoofRow)
            Dim columnValuesArray() As Object = New Object() {alsaf, safname, marhl, fsolcount, satrdayh, sundayh, mondayh, tusdayh, wensdayh, momtaz, vgood, good1, magbool, ektebarsh1, ektebarsh2, mekmal, mnajah, dmasmooh, to_saf, JLOS_START, MAD_COUNT1, MAD_NESB, edit_NO, TESTNOW, m_takhsos, m_amaly, is_Profession}
            rowst_sofoofRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowst_sofoofRow)
            Return rowst_sofoofRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As st_sofoofDataTable = CType(MyBase.Clone,st_sofoofDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New st_sofoofDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnalsaf = MyBase.Columns("alsaf")
            Me.columnsafname = MyBase.Columns("safname")
            Me.columnmarhl = MyBase.Columns("marhl")
            Me.columnfsolcount = MyBase.Columns("fsolcount")
            Me.columnsatrdayh = MyBase.Columns("satrdayh")
            Me.columnsundayh = MyBase.Columns("sundayh")
            Me.columnmondayh = MyBase.Columns("mondayh")
            Me.columntusdayh = MyBase.Columns("tusdayh")
            Me.columnwensdayh = MyBase.Columns("wensdayh")
            Me.columnmomtaz = MyBase.Columns("momtaz")
            Me.columnvgood = MyBase.Columns("vgood")
            Me.columngood1 = MyBase.Columns("good1")
            Me.columnmagbool = MyBase.Columns("magbool")
            Me.columnektebarsh1 = MyBase.Columns("ektebarsh1")
            Me.columnektebarsh2 = MyBase.Columns("ektebarsh2")
            Me.columnmekmal = MyBase.Columns("mekmal")
            Me.columnmnajah = MyBase.Columns("mnajah")
            Me.columndmasmooh = MyBase.Columns("dmasmooh")
            Me.columnto_saf = MyBase.Columns("to_saf")
            Me.columnJLOS_START = MyBase.Columns("JLOS_START")
            Me.columnMAD_COUNT1 = MyBase.Columns("MAD_COUNT1")
            Me.columnMAD_NESB = MyBase.Columns("MAD_NESB")
            Me.columnedit_NO = MyBase.Columns("edit_NO")
            Me.columnTESTNOW = MyBase.Columns("TESTNOW")
            Me.columnm_takhsos = MyBase.Columns("m_takhsos")
            Me.columnm_amaly = MyBase.Columns("m_amaly")
            Me.columnis_Profession = MyBase.Columns("is_Profession")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnalsaf = New Global.System.Data.DataColumn("alsaf", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalsaf)
            Me.columnsafname = New Global.System.Data.DataColumn("safname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsafname)
            Me.columnmarhl = New Global.System.Data.DataColumn("marhl", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmarhl)
            Me.columnfsolcount = New Global.System.Data.DataColumn("fsolcount", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfsolcount)
            Me.columnsatrdayh = New Global.System.Data.DataColumn("satrdayh", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsatrdayh)
            Me.columnsundayh = New Global.System.Data.DataColumn("sundayh", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsundayh)
            Me.columnmondayh = New Global.System.Data.DataColumn("mondayh", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmondayh)
            Me.columntusdayh = New Global.System.Data.DataColumn("tusdayh", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntusdayh)
            Me.columnwensdayh = New Global.System.Data.DataColumn("wensdayh", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwensdayh)
            Me.columnmomtaz = New Global.System.Data.DataColumn("momtaz", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmomtaz)
            Me.columnvgood = New Global.System.Data.DataColumn("vgood", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvgood)
            Me.columngood1 = New Global.System.Data.DataColumn("good1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngood1)
            Me.columnmagbool = New Global.System.Data.DataColumn("magbool", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmagbool)
            Me.columnektebarsh1 = New Global.System.Data.DataColumn("ektebarsh1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnektebarsh1)
            Me.columnektebarsh2 = New Global.System.Data.DataColumn("ektebarsh2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnektebarsh2)
            Me.columnmekmal = New Global.System.Data.DataColumn("mekmal", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmekmal)
            Me.columnmnajah = New Global.System.Data.DataColumn("mnajah", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmnajah)
            Me.columndmasmooh = New Global.System.Data.DataColumn("dmasmooh", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndmasmooh)
            Me.columnto_saf = New Global.System.Data.DataColumn("to_saf", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnto_saf)
            Me.columnJLOS_START = New Global.System.Data.DataColumn("JLOS_START", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJLOS_START)
            Me.columnMAD_COUNT1 = New Global.System.Data.DataColumn("MAD_COUNT1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAD_COUNT1)
            Me.columnMAD_NESB = New Global.System.Data.DataColumn("MAD_NESB", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAD_NESB)
            Me.columnedit_NO = New Global.System.Data.DataColumn("edit_NO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnedit_NO)
            Me.columnTESTNOW = New Global.System.Data.DataColumn("TESTNOW", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTESTNOW)
            Me.columnm_takhsos = New Global.System.Data.DataColumn("m_takhsos", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_takhsos)
            Me.columnm_amaly = New Global.System.Data.DataColumn("m_amaly", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_amaly)
            Me.columnis_Profession = New Global.System.Data.DataColumn("is_Profession", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnis_Profession)
            Me.columnsafname.MaxLength = 35
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newst_sofoofRow() As st_sofoofRow
            Return CType(Me.NewRow,st_sofoofRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New st_sofoofRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(st_sofoofRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.st_sofoofRowChangedEvent) Is Nothing) Then
                RaiseEvent st_sofoofRowChanged(Me, New st_sofoofRowChangeEvent(CType(e.Row,st_sofoofRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.st_sofoofRowChangingEvent) Is Nothing) Then
                RaiseEvent st_sofoofRowChanging(Me, New st_sofoofRowChangeEvent(CType(e.Row,st_sofoofRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.st_sofoofRowDeletedEvent) Is Nothing) Then
                RaiseEvent st_sofoofRowDeleted(Me, New st_sofoofRowChangeEvent(CType(e.Row,st_sofoofRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.st_sofoofRowDeletingEvent) Is Nothing) Then
                RaiseEvent st_sofoofRowDeleting(Me, New st_sofoofRowChangeEvent(CType(e.Row,st_sofoofRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removest_sofoofRow(ByVal row As st_sofoofRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ElnetraDataSet = New ElnetraDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "st_sofoofDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class st_studentDataTable
        Inherits Global.System.Data.TypedTableBase(Of st_studentRow)
        
        Private columnstudent_id As Global.System.Data.DataColumn
        
        Private columnstudent_Name As Global.System.Data.DataColumn
        
        Private columnSAF As Global.System.Data.DataColumn
        
        Private columnfsl As Global.System.Data.DataColumn
        
        Private columnGnc As Global.System.Data.DataColumn
        
        Private columnstudent_Date As Global.System.Data.DataColumn
        
        Private columnMrshd_student As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "st_student"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
