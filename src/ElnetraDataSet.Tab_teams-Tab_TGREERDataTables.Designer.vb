Partial Public Class ElnetraDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Tab_teamsDataTable
        Inherits Global.System.Data.TypedTableBase(Of Tab_teamsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Tab_teamsRowDeletingEvent) Is Nothing) Then
                RaiseEvent Tab_teamsRowDeleting(Me, New Tab_teamsRowChangeEvent(CType(e.Row,Tab_teamsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveTab_teamsRow(ByVal row As Tab_teamsRow)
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
            attribute2.FixedValue = "Tab_teamsDataTable"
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
    Partial Public Class Tab_TGREERDataTable
        Inherits Global.System.Data.TypedTableBase(Of Tab_TGREERRow)
        
        Private columnTgreer_id As Global.System.Data.DataColumn
        
        Private columnDate_Tgreer As Global.System.Data.DataColumn
        
        Private columnsub_Tgreer As Global.System.Data.DataColumn
        
        Private columnFiah_Tgreer As Global.System.Data.DataColumn
        
        Private columnAdd_Tgreer As Global.System.Data.DataColumn
        
        Private columnLoc_Tgreer As Global.System.Data.DataColumn
        
        Private columnDetil_Tgreer As Global.System.Data.DataColumn
        
        Private columnImge1_Tgreer As Global.System.Data.DataColumn
        
        Private columnImge2_Tgreer As Global.System.Data.DataColumn
        
        Private columnImge3_Tgreer As Global.System.Data.DataColumn
        
        Private columnImge4_Tgreer As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Tab_TGREER"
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
        Public ReadOnly Property Tgreer_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTgreer_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Date_TgreerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate_Tgreer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sub_TgreerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsub_Tgreer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Fiah_TgreerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiah_Tgreer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Add_TgreerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdd_Tgreer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Loc_TgreerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoc_Tgreer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Detil_TgreerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetil_Tgreer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Imge1_TgreerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImge1_Tgreer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Imge2_TgreerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImge2_Tgreer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Imge3_TgreerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImge3_Tgreer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Imge4_TgreerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImge4_Tgreer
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Tab_TGREERRow
            Get
                Return CType(Me.Rows(index),Tab_TGREERRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Tab_TGREERRowChanging As Tab_TGREERRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Tab_TGREERRowChanged As Tab_TGREERRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Tab_TGREERRowDeleting As Tab_TGREERRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Tab_TGREERRowDeleted As Tab_TGREERRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddTab_TGREERRow(ByVal row As Tab_TGREERRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddTab_TGREERRow(ByVal Date_Tgreer As String, ByVal sub_Tgreer As String, ByVal Fiah_Tgreer As String, ByVal Add_Tgreer As String, ByVal Loc_Tgreer As String, ByVal Detil_Tgreer As String, ByVal Imge1_Tgreer As String, ByVal Imge2_Tgreer As String, ByVal Imge3_Tgreer As String, ByVal Imge4_Tgreer As String) As Tab_TGREERRow
            Dim rowTab_TGREERRow As Tab_TGREERRow = CType(Me.NewRow,Tab_TGREERRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Date_Tgreer, sub_Tgreer, Fiah_Tgreer, Add_Tgreer, Loc_Tgreer, Detil_Tgreer, Imge1_Tgreer, Imge2_Tgreer, Imge3_Tgreer, Imge4_Tgreer}
            rowTab_TGREERRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTab_TGREERRow)
            Return rowTab_TGREERRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByTgreer_id(ByVal Tgreer_id As Integer) As Tab_TGREERRow
            Return CType(Me.Rows.Find(New Object() {Tgreer_id}),Tab_TGREERRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Tab_TGREERDataTable = CType(MyBase.Clone,Tab_TGREERDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Tab_TGREERDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTgreer_id = MyBase.Columns("Tgreer_id")
            Me.columnDate_Tgreer = MyBase.Columns("Date_Tgreer")
            Me.columnsub_Tgreer = MyBase.Columns("sub_Tgreer")
            Me.columnFiah_Tgreer = MyBase.Columns("Fiah_Tgreer")
            Me.columnAdd_Tgreer = MyBase.Columns("Add_Tgreer")
            Me.columnLoc_Tgreer = MyBase.Columns("Loc_Tgreer")
            Me.columnDetil_Tgreer = MyBase.Columns("Detil_Tgreer")
            Me.columnImge1_Tgreer = MyBase.Columns("Imge1_Tgreer")
            Me.columnImge2_Tgreer = MyBase.Columns("Imge2_Tgreer")
            Me.columnImge3_Tgreer = MyBase.Columns("Imge3_Tgreer")
            Me.columnImge4_Tgreer = MyBase.Columns("Imge4_Tgreer")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTgreer_id = New Global.System.Data.DataColumn("Tgreer_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTgreer_id)
            Me.columnDate_Tgreer = New Global.System.Data.DataColumn("Date_Tgreer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate_Tgreer)
            Me.columnsub_Tgreer = New Global.System.Data.DataColumn("sub_Tgreer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsub_Tgreer)
            Me.columnFiah_Tgreer = New Global.System.Data.DataColumn("Fiah_Tgreer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiah_Tgreer)
            Me.columnAdd_Tgreer = New Global.System.Data.DataColumn("Add_Tgreer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdd_Tgreer)
            Me.columnLoc_Tgreer = New Global.System.Data.DataColumn("Loc_Tgreer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoc_Tgreer)
            Me.columnDetil_Tgreer = New Global.System.Data.DataColumn("Detil_Tgreer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetil_Tgreer)
            Me.columnImge1_Tgreer = New Global.System.Data.DataColumn("Imge1_Tgreer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImge1_Tgreer)
            Me.columnImge2_Tgreer = New Global.System.Data.DataColumn("Imge2_Tgreer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImge2_Tgreer)
            Me.columnImge3_Tgreer = New Global.System.Data.DataColumn("Imge3_Tgreer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImge3_Tgreer)
            Me.columnImge4_Tgreer = New Global.System.Data.DataColumn("Imge4_Tgreer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImge4_Tgreer)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTgreer_id}, true))
            Me.columnTgreer_id.AutoIncrement = true
            Me.columnTgreer_id.AutoIncrementSeed = -1
            Me.columnTgreer_id.AutoIncrementStep = -1
            Me.columnTgreer_id.AllowDBNull = false
            Me.columnTgreer_id.Unique = true
            Me.columnDate_Tgreer.MaxLength = 255
            Me.columnsub_Tgreer.MaxLength = 100
            Me.columnFiah_Tgreer.MaxLength = 100
            Me.columnAdd_Tgreer.MaxLength = 15
            Me.columnLoc_Tgreer.MaxLength = 100
            Me.columnDetil_Tgreer.MaxLength = 536870910
            Me.columnImge1_Tgreer.MaxLength = 536870910
            Me.columnImge2_Tgreer.MaxLength = 536870910
            Me.columnImge3_Tgreer.MaxLength = 536870910
            Me.columnImge4_Tgreer.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewTab_TGREERRow() As Tab_TGREERRow
            Return CType(Me.NewRow,Tab_TGREERRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Tab_TGREERRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Tab_TGREERRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Tab_TGREERRowChangedEvent) Is Nothing) Then
                RaiseEvent Tab_TGREERRowChanged(Me, New Tab_TGREERRowChangeEvent(CType(e.Row,Tab_TGREERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Tab_TGREERRowChangingEvent) Is Nothing) Then
                RaiseEvent Tab_TGREERRowChanging(Me, New Tab_TGREERRowChangeEvent(CType(e.Row,Tab_TGREERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Tab_TGREERRowDeletedEvent) Is Nothing) Then
                RaiseEvent Tab_TGREERRowDeleted(Me, New Tab_TGREERRowChangeEvent(CType(e.Row,Tab_TGREERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Tab_TGREERRowDeletingEvent) Is Nothing) Then
                RaiseEvent Tab_TGREERRowDeleting(Me, New Tab_TGREERRowChangeEvent(CType(e.Row,Tab_TGREERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveTab_TGREERRow(ByVal row As Tab_TGREERRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
