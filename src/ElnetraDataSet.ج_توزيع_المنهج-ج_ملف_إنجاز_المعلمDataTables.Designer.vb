Option Strict Off
Option Explicit On

Partial Public Class ElnetraDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ج_توزيع_المنهجDataTable
        Inherits Global.System.Data.TypedTableBase(Of ج_توزيع_المنهجRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As ج_توزيع_المنهجRow
            Get
                Return CType(Me.Rows(index),ج_توزيع_المنهجRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ج_توزيع_المنهجRowChanging As ج_توزيع_المنهجRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ج_توزيع_المنهجRowChanged As ج_توزيع_المنهجRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ج_توزيع_المنهجRowDeleting As ج_توزيع_المنهجRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ج_توزيع_المنهجRowDeleted As ج_توزيع_المنهجRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addج_توزيع_المنهجRow(ByVal row As ج_توزيع_المنهجRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addج_توزيع_المنهجRow( _
                    ByVal الاسبوع As String,  _
                    ByVal الفصل_الدراسي As String,  _
                    ByVal من_تاريخ As Date,  _
                    ByVal الى_تاريخ As Date,  _
                    ByVal صف1 As String,  _
                    ByVal صف2 As String,  _
                    ByVal صف3 As String,  _
                    ByVal صف4 As String,  _
                    ByVal صف5 As String,  _
                    ByVal صف6 As String,  _
                    ByVal متوسط1 As String,  _
                    ByVal متوسط2 As String,  _
                    ByVal متوسط3 As String,  _
                    ByVal ثانوي_مستوى1 As String,  _
                    ByVal ثانوي_مستوى2 As String,  _
                    ByVal ثانوي_مستوى3 As String,  _
                    ByVal ثانوي_مستوى4 As String,  _
                    ByVal ثانوي_مستوى5 As String,  _
                    ByVal ثانوي_مستوى6 As String,  _
                    ByVal مقرر_بدنية As String) As ج_توزيع_المنهجRow
            Dim ج_توزيع_المنهجRowبحث_عن_توزيع_المن_المعمول As ج_توزيع_المنهجRow = CType(Me.NewRow,ج_توزيع_المنهجRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, الاسبوع, الفصل_الدراسي, من_تاريخ, الى_تاريخ, صف1, صف2, صف3, صف4, صف5, صف6, متوسط1, متوسط2, متوسط3, ثانوي_مستوى1, ثانوي_مستوى2, ثانوي_مستوى3, ثانوي_مستوى4, ثانوي_مستوى5, ثانوي_مستوى6, مقرر_بدنية}
            ج_توزيع_المنهجRowبحث_عن_توزيع_المن_المعمول.ItemArray = columnValuesArray
            Me.Rows.Add(ج_توزيع_المنهجRowبحث_عن_توزيع_المن_المعمول)
            Return ج_توزيع_المنهجRowبحث_عن_توزيع_المن_المعمول
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByالمعرف(ByVal المعرف As Integer) As ج_توزيع_المنهجRow
            Return CType(Me.Rows.Find(New Object() {المعرف}),ج_توزيع_المنهجRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ج_توزيع_المنهجDataTable = CType(MyBase.Clone,ج_توزيع_المنهجDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ج_توزيع_المنهجDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnالمعرف = MyBase.Columns("المعرف")
            Me.columnالاسبوع = MyBase.Columns("الاسبوع")
            Me.columnالفصل_الدراسي = MyBase.Columns("الفصل_الدراسي")
            Me.columnمن_تاريخ = MyBase.Columns("من_تاريخ")
            Me.columnالى_تاريخ = MyBase.Columns("الى_تاريخ")
            Me.columnصف1 = MyBase.Columns("صف1")
            Me.columnصف2 = MyBase.Columns("صف2")
            Me.columnصف3 = MyBase.Columns("صف3")
            Me.columnصف4 = MyBase.Columns("صف4")
            Me.columnصف5 = MyBase.Columns("صف5")
            Me.columnصف6 = MyBase.Columns("صف6")
            Me.columnمتوسط1 = MyBase.Columns("متوسط1")
            Me.columnمتوسط2 = MyBase.Columns("متوسط2")
            Me.columnمتوسط3 = MyBase.Columns("متوسط3")
            Me.columnثانوي_مستوى1 = MyBase.Columns("ثانوي_مستوى1")
            Me.columnثانوي_مستوى2 = MyBase.Columns("ثانوي_مستوى2")
            Me.columnثانوي_مستوى3 = MyBase.Columns("ثانوي_مستوى3")
            Me.columnثانوي_مستوى4 = MyBase.Columns("ثانوي_مستوى4")
            Me.columnثانوي_مستوى5 = MyBase.Columns("ثانوي_مستوى5")
            Me.columnثانوي_مستوى6 = MyBase.Columns("ثانوي_مستوى6")
            Me.columnمقرر_بدنية = MyBase.Columns("مقرر_بدنية")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnالمعرف = New Global.System.Data.DataColumn("المعرف", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnالمعرف)
            Me.columnالاسبوع = New Global.System.Data.DataColumn("الاسبوع", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnالاسبوع)
            Me.columnالفصل_الدراسي = New Global.System.Data.DataColumn("الفصل_الدراسي", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnالفصل_الدراسي)
            Me.columnمن_تاريخ = New Global.System.Data.DataColumn("من_تاريخ", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnمن_تاريخ)
            Me.columnالى_تاريخ = New Global.System.Data.DataColumn("الى_تاريخ", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnالى_تاريخ)
            Me.columnصف1 = New Global.System.Data.DataColumn("صف1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnصف1)
            Me.columnصف2 = New Global.System.Data.DataColumn("صف2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnصف2)
            Me.columnصف3 = New Global.System.Data.DataColumn("صف3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnصف3)
            Me.columnصف4 = New Global.System.Data.DataColumn("صف4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnصف4)
            Me.columnصف5 = New Global.System.Data.DataColumn("صف5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnصف5)
            Me.columnصف6 = New Global.System.Data.DataColumn("صف6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnصف6)
            Me.columnمتوسط1 = New Global.System.Data.DataColumn("متوسط1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnمتوسط1)
            Me.columnمتوسط2 = New Global.System.Data.DataColumn("متوسط2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnمتوسط2)
            Me.columnمتوسط3 = New Global.System.Data.DataColumn("متوسط3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnمتوسط3)
            Me.columnثانوي_مستوى1 = New Global.System.Data.DataColumn("ثانوي_مستوى1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnثانوي_مستوى1)
            Me.columnثانوي_مستوى2 = New Global.System.Data.DataColumn("ثانوي_مستوى2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnثانوي_مستوى2)
            Me.columnثانوي_مستوى3 = New Global.System.Data.DataColumn("ثانوي_مستوى3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnثانوي_مستوى3)
            Me.columnثانوي_مستوى4 = New Global.System.Data.DataColumn("ثانوي_مستوى4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnثانوي_مستوى4)
            Me.columnثانوي_مستوى5 = New Global.System.Data.DataColumn("ثانوي_مستوى5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnثانوي_مستوى5)
            Me.columnثانوي_مستوى6 = New Global.System.Data.DataColumn("ثانوي_مستوى6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnثانوي_مستوى6)
            Me.columnمقرر_بدنية = New Global.System.Data.DataColumn("مقرر_بدنية", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnمقرر_بدنية)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnالمعرف}, true))
            Me.columnالمعرف.AutoIncrement = true
            Me.columnالمعرف.AutoIncrementSeed = -1
            Me.columnالمعرف.AutoIncrementStep = -1
            Me.columnالمعرف.AllowDBNull = false
            Me.columnالمعرف.Unique = true
            Me.columnالاسبوع.MaxLength = 255
            Me.columnالفصل_الدراسي.MaxLength = 30
            Me.columnصف1.MaxLength = 40
            Me.columnصف2.MaxLength = 40
            Me.columnصف3.MaxLength = 40
            Me.columnصف4.MaxLength = 40
            Me.columnصف5.MaxLength = 40
            Me.columnصف6.MaxLength = 40
            Me.columnمتوسط1.MaxLength = 40
            Me.columnمتوسط2.MaxLength = 40
            Me.columnمتوسط3.MaxLength = 40
            Me.columnثانوي_مستوى1.MaxLength = 40
            Me.columnثانوي_مستوى2.MaxLength = 40
            Me.columnثانوي_مستوى3.MaxLength = 40
            Me.columnثانوي_مستوى4.MaxLength = 40
            Me.columnثانوي_مستوى5.MaxLength = 40
            Me.columnثانوي_مستوى6.MaxLength = 40
            Me.columnمقرر_بدنية.MaxLength = 40
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newج_توزيع_المنهجRow() As ج_توزيع_المنهجRow
            Return CType(Me.NewRow,ج_توزيع_المنهجRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ج_توزيع_المنهجRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ج_توزيع_المنهجRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ج_توزيع_المنهجRowChangedEvent) Is Nothing) Then
                RaiseEvent ج_توزيع_المنهجRowChanged(Me, New ج_توزيع_المنهجRowChangeEvent(CType(e.Row,ج_توزيع_المنهجRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ج_توزيع_المنهجRowChangingEvent) Is Nothing) Then
                RaiseEvent ج_توزيع_المنهجRowChanging(Me, New ج_توزيع_المنهجRowChangeEvent(CType(e.Row,ج_توزيع_المنهجRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ج_توزيع_المنهجRowDeletedEvent) Is Nothing) Then
                RaiseEvent ج_توزيع_المنهجRowDeleted(Me, New ج_توزيع_المنهجRowChangeEvent(CType(e.Row,ج_توزيع_المنهجRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ج_توزيع_المنهجRowDeletingEvent) Is Nothing) Then
                RaiseEvent ج_توزيع_المنهجRowDeleting(Me, New ج_توزيع_المنهجRowChangeEvent(CType(e.Row,ج_توزيع_المنهجRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removeج_توزيع_المنهجRow(ByVal row As ج_توزيع_المنهجRow)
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
            attribute2.FixedValue = "ج_توزيع_المنهجDataTable"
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
    Partial Public Class ج_ملف_إنجاز_المعلمDataTable
        Inherits Global.System.Data.TypedTableBase(Of ج_ملف_إنجاز_المعلمRow)
        
        Private columnالمعرف As Global.System.Data.DataColumn
        
        Private columnالإنجاز As Global.System.Data.DataColumn
        
        Private columnالمدرسة As Global.System.Data.DataColumn
        
        Private columnالتاريخ As Global.System.Data.DataColumn
        
        Private columnصورة_1 As Global.System.Data.DataColumn
        
        Private columnصورة_2 As Global.System.Data.DataColumn
        
        Private columnصورة_3 As Global.System.Data.DataColumn
        
        Private columnصورة_4 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ج_ملف_إنجاز_المعلم"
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
        Public ReadOnly Property المعرفColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnالمعرف
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property الإنجازColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnالإنجاز
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property المدرسةColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnالمدرسة
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property التاريخColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnالتاريخ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property صورة_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnصورة_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property صورة_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnصورة_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property صورة_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnصورة_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property صورة_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnصورة_4
            End Get
        End Property
        
    End Class
    
End Class
