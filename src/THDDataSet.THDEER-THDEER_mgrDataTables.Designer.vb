Partial Public Class THDDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class THDEERDataTable
        Inherits Global.System.Data.TypedTableBase(Of THDEERRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.THDEERRowDeletedEvent) Is Nothing) Then
                RaiseEvent THDEERRowDeleted(Me, New THDEERRowChangeEvent(CType(e.Row,THDEERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.THDEERRowDeletingEvent) Is Nothing) Then
                RaiseEvent THDEERRowDeleting(Me, New THDEERRowChangeEvent(CType(e.Row,THDEERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveTHDEERRow(ByVal row As THDEERRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As THDDataSet = New THDDataSet()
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
            attribute2.FixedValue = "THDEERDataTable"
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
    Partial Public Class THDEER_mgrDataTable
        Inherits Global.System.Data.TypedTableBase(Of THDEER_mgrRow)
        
        Private columnTH_id As Global.System.Data.DataColumn
        
        Private columnFslDrasee As Global.System.Data.DataColumn
        
        Private columnMAdah As Global.System.Data.DataColumn
        
        Private columnWhdah As Global.System.Data.DataColumn
        
        Private columnMharah As Global.System.Data.DataColumn
        
        Private columnHdf_mh As Global.System.Data.DataColumn
        
        Private columnHdf_bd As Global.System.Data.DataColumn
        
        Private columnHdf_marf As Global.System.Data.DataColumn
        
        Private columnLLoc_Th As Global.System.Data.DataColumn
        
        Private columnTndeem_th As Global.System.Data.DataColumn
        
        Private columnTools_th As Global.System.Data.DataColumn
        
        Private columnEhmaa_th As Global.System.Data.DataColumn
        
        Private columnEsloob_th As Global.System.Data.DataColumn
        
        Private columnmLhdh As Global.System.Data.DataColumn
        
        Private columnStrps_fni As Global.System.Data.DataColumn
        
        Private columnImg_1 As Global.System.Data.DataColumn
        
        Private columnImg_2 As Global.System.Data.DataColumn
        
        Private columnTgwim As Global.System.Data.DataColumn
        
        Private columnmhamHom As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "THDEER_mgr"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TH_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTH_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FslDraseeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFslDrasee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MAdahColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAdah
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WhdahColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWhdah
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MharahColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMharah
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Hdf_mhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHdf_mh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Hdf_bdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHdf_bd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Hdf_marfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHdf_marf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LLoc_ThColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLLoc_Th
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Tndeem_thColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTndeem_th
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Tools_thColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTools_th
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Ehmaa_thColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEhmaa_th
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Esloob_thColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEsloob_th
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mLhdhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmLhdh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Strps_fniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStrps_fni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Img_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImg_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Img_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImg_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TgwimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTgwim
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mhamHomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmhamHom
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As THDEER_mgrRow
            Get
                Return CType(Me.Rows(index),THDEER_mgrRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event THDEER_mgrRowChanging As THDEER_mgrRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event THDEER_mgrRowChanged As THDEER_mgrRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event THDEER_mgrRowDeleting As THDEER_mgrRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event THDEER_mgrRowDeleted As THDEER_mgrRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddTHDEER_mgrRow(ByVal row As THDEER_mgrRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddTHDEER_mgrRow(ByVal FslDrasee As String, ByVal MAdah As String, ByVal Whdah As String, ByVal Mharah As String, ByVal Hdf_mh As String, ByVal Hdf_bd As String, ByVal Hdf_marf As String, ByVal LLoc_Th As String, ByVal Tndeem_th As String, ByVal Tools_th As String, ByVal Ehmaa_th As String, ByVal Esloob_th As String, ByVal mLhdh As String, ByVal Strps_fni As String, ByVal Img_1 As String, ByVal Img_2 As String, ByVal Tgwim As String, ByVal mhamHom As String) As THDEER_mgrRow
            Dim rowTHDEER_mgrRow As THDEER_mgrRow = CType(Me.NewRow,THDEER_mgrRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, FslDrasee, MAdah, Whdah, Mharah, Hdf_mh, Hdf_bd, Hdf_marf, LLoc_Th, Tndeem_th, Tools_th, Ehmaa_th, Esloob_th, mLhdh, Strps_fni, Img_1, Img_2, Tgwim, mhamHom}
            rowTHDEER_mgrRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTHDEER_mgrRow)
            Return rowTHDEER_mgrRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByTH_id(ByVal TH_id As Integer) As THDEER_mgrRow
            Return CType(Me.Rows.Find(New Object() {TH_id}),THDEER_mgrRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As THDEER_mgrDataTable = CType(MyBase.Clone,THDEER_mgrDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New THDEER_mgrDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTH_id = MyBase.Columns("TH_id")
            Me.columnFslDrasee = MyBase.Columns("FslDrasee")
            Me.columnMAdah = MyBase.Columns("MAdah")
            Me.columnWhdah = MyBase.Columns("Whdah")
            Me.columnMharah = MyBase.Columns("Mharah")
            Me.columnHdf_mh = MyBase.Columns("Hdf_mh")
            Me.columnHdf_bd = MyBase.Columns("Hdf_bd")
            Me.columnHdf_marf = MyBase.Columns("Hdf_marf")
            Me.columnLLoc_Th = MyBase.Columns("LLoc_Th")
            Me.columnTndeem_th = MyBase.Columns("Tndeem_th")
            Me.columnTools_th = MyBase.Columns("Tools_th")
            Me.columnEhmaa_th = MyBase.Columns("Ehmaa_th")
            Me.columnEsloob_th = MyBase.Columns("Esloob_th")
            Me.columnmLhdh = MyBase.Columns("mLhdh")
            Me.columnStrps_fni = MyBase.Columns("Strps_fni")
            Me.columnImg_1 = MyBase.Columns("Img_1")
            Me.columnImg_2 = MyBase.Columns("Img_2")
            Me.columnTgwim = MyBase.Columns("Tgwim")
            Me.columnmhamHom = MyBase.Columns("mhamHom")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTH_id = New Global.System.Data.DataColumn("TH_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTH_id)
            Me.columnFslDrasee = New Global.System.Data.DataColumn("FslDrasee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFslDrasee)
            Me.columnMAdah = New Global.System.Data.DataColumn("MAdah", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAdah)
            Me.columnWhdah = New Global.System.Data.DataColumn("Whdah", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWhdah)
            Me.columnMharah = New Global.System.Data.DataColumn("Mharah", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMharah)
            Me.columnHdf_mh = New Global.System.Data.DataColumn("Hdf_mh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHdf_mh)
            Me.columnHdf_bd = New Global.System.Data.DataColumn("Hdf_bd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHdf_bd)
            Me.columnHdf_marf = New Global.System.Data.DataColumn("Hdf_marf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHdf_marf)
            Me.columnLLoc_Th = New Global.System.Data.DataColumn("LLoc_Th", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLLoc_Th)
            Me.columnTndeem_th = New Global.System.Data.DataColumn("Tndeem_th", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTndeem_th)
            Me.columnTools_th = New Global.System.Data.DataColumn("Tools_th", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTools_th)
            Me.columnEhmaa_th = New Global.System.Data.DataColumn("Ehmaa_th", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEhmaa_th)
            Me.columnEsloob_th = New Global.System.Data.DataColumn("Esloob_th", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEsloob_th)
            Me.columnmLhdh = New Global.System.Data.DataColumn("mLhdh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmLhdh)
            Me.columnStrps_fni = New Global.System.Data.DataColumn("Strps_fni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrps_fni)
            Me.columnImg_1 = New Global.System.Data.DataColumn("Img_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImg_1)
            Me.columnImg_2 = New Global.System.Data.DataColumn("Img_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImg_2)
            Me.columnTgwim = New Global.System.Data.DataColumn("Tgwim", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTgwim)
            Me.columnmhamHom = New Global.System.Data.DataColumn("mhamHom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmhamHom)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTH_id}, true))
            Me.columnTH_id.AutoIncrement = true
            Me.columnTH_id.AutoIncrementSeed = -1
            Me.columnTH_id.AutoIncrementStep = -1
            Me.columnTH_id.AllowDBNull = false
            Me.columnTH_id.Unique = true
            Me.columnFslDrasee.MaxLength = 255
            Me.columnMAdah.MaxLength = 255
            Me.columnWhdah.MaxLength = 255
            Me.columnMharah.MaxLength = 255
            Me.columnHdf_mh.MaxLength = 255
            Me.columnHdf_bd.MaxLength = 255
            Me.columnHdf_marf.MaxLength = 255
            Me.columnLLoc_Th.MaxLength = 255
            Me.columnTndeem_th.MaxLength = 255
            Me.columnTools_th.MaxLength = 255
            Me.columnEhmaa_th.MaxLength = 255
            Me.columnEsloob_th.MaxLength = 255
            Me.columnmLhdh.MaxLength = 255
            Me.columnStrps_fni.MaxLength = 536870910
            Me.columnImg_1.MaxLength = 536870910
            Me.columnImg_2.MaxLength = 536870910
            Me.columnTgwim.MaxLength = 255
            Me.columnmhamHom.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewTHDEER_mgrRow() As THDEER_mgrRow
            Return CType(Me.NewRow,THDEER_mgrRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New THDEER_mgrRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(THDEER_mgrRow)
        End Function
    End Class
    
End Class
