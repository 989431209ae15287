' ElnetraDataSet is a typed DataSet. It holds two strongly typed DataTables,
' ج_ملف_إنجاز_المعلمDataTable and ج_موهبةDataTable, whose rows are cast to their typed row
' classes. Each table builds its columns and constraints in InitClass when it is constructed.
' After cloning or deserialization, InitVars looks the same columns up again by name so the column
' fields point at the live DataColumn objects. Base row-change notifications are re-raised as
' typed events. For XML serialization, GetTypedTableSchema describes the table and adds the
' dataset's schema to the caller's schema set unless a byte-identical copy is already there.
Partial Public Class ElnetraDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ج_ملف_إنجاز_المعلمDataTable
        Inherits Global.System.Data.TypedTableBase(Of ج_ملف_إنجاز_المعلمRow)
        
        ''' <summary>
        ''' Mirrors Rows.Count. Browsable(false) keeps it out of designer property grids, so it does
        ''' not show up beside the real column properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the untyped row at that position to the typed row class. The Rows collection
        ''' throws for an index outside 0 to Count-1; for example, index 3 on a three-row table
        ''' throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ج_ملف_إنجاز_المعلمRow
            Get
                Return CType(Me.Rows(index),ج_ملف_إنجاز_المعلمRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised from the OnRowChanging, OnRowChanged, OnRowDeleting and
        ''' OnRowDeleted overrides below, only after the base class has handled the same
        ''' notification.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ج_ملف_إنجاز_المعلمRowChanging As ج_ملف_إنجاز_المعلمRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ج_ملف_إنجاز_المعلمRowChanged As ج_ملف_إنجاز_المعلمRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ج_ملف_إنجاز_المعلمRowDeleting As ج_ملف_إنجاز_المعلمRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ج_ملف_إنجاز_المعلمRowDeleted As ج_ملف_إنجاز_المعلمRowChangeEventHandler
        
        ''' <summary>
        ''' Rows.Add throws if the row already belongs to this table or to another table, so pass
        ''' only a row from Newج_ملف_إنجاز_المعلمRow that has not been added yet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addج_ملف_إنجاز_المعلمRow(ByVal row As ج_ملف_إنجاز_المعلمRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addج_ملف_إنجاز_المعلمRow(ByVal الإنجاز As String, ByVal المدرسة As String, ByVal التاريخ As Date, ByVal صورة_1 As String, ByVal صورة_2 As String, ByVal صورة_3 As String, ByVal صورة_4 As String) As ج_ملف_إنجاز_المعلمRow
            ' NewRow goes through NewRowFromBuilder, which is why the cast to the typed row cannot
            ' fail.
            Dim row0 As ج_ملف_إنجاز_المعلمRow = CType(Me.NewRow,ج_ملف_إنجاز_المعلمRow)
            ' Entries follow the column order that InitClass creates. The leading Nothing is for
            ' المعرف: a null ItemArray entry means no value was given, so the auto-increment value
            ' that NewRow assigned is kept. For example, the first row added to an empty table
            ' keeps -1 and the next keeps -2.
            Dim columnValuesArray() As Object = New Object() {Nothing, الإنجاز, المدرسة, التاريخ, صورة_1, صورة_2, صورة_3, صورة_4}
            ' Assigning ItemArray checks each value against its column. A 256-character الإنجاز,
            ' or an 81-character المدرسة, is rejected because of the MaxLength limits set in
            ' InitClass.
            row0.ItemArray = columnValuesArray
            ' Adding the row checks Constraint1 and raises RowChanging and then RowChanged with
            ' the Add action.
            Me.Rows.Add(row0)
            Return row0
        End Function
        
        ''' <summary>
        ''' Searches by primary key. Constraint1 was created with isPrimaryKey set to true, which
        ''' makes المعرف the key. The method returns Nothing when no row has that value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByالمعرف(ByVal المعرف As Integer) As ج_ملف_إنجاز_المعلمRow
            Return CType(Me.Rows.Find(New Object() {المعرف}),ج_ملف_إنجاز_المعلمRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into a new instance made by CreateInstance. The
            ' column fields of that instance are still Nothing at this point, so InitVars must run
            ' before Clone returns, or the typed column accessors would fail.
            Dim cln As ج_ملف_إنجاز_المعلمDataTable = CType(MyBase.Clone,ج_ملف_إنجاز_المعلمDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this during Clone and other copies. It must return this typed class
        ''' so that the cast in Clone succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ج_ملف_إنجاز_المعلمDataTable()
        End Function
        
        ''' <summary>
        ''' Binds each column field to the column of the same name that already exists in the
        ''' collection. If a column with that name is absent, the lookup gives Nothing, so renaming
        ''' a column here or in InitClass requires changing both places.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnالمعرف = MyBase.Columns("المعرف")
            Me.columnالإنجاز = MyBase.Columns("الإنجاز")
            Me.columnالمدرسة = MyBase.Columns("المدرسة")
            Me.columnالتاريخ = MyBase.Columns("التاريخ")
            Me.columnصورة_1 = MyBase.Columns("صورة_1")
            Me.columnصورة_2 = MyBase.Columns("صورة_2")
            Me.columnصورة_3 = MyBase.Columns("صورة_3")
            Me.columnصورة_4 = MyBase.Columns("صورة_4")
        End Sub
        
        ''' <summary>
        ''' Creates the columns in a fixed order. The value array in Addج_ملف_إنجاز_المعلمRow
        ''' depends on this order, so the two must change together.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnالمعرف = New Global.System.Data.DataColumn("المعرف", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnالمعرف)
            Me.columnالإنجاز = New Global.System.Data.DataColumn("الإنجاز", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnالإنجاز)
            Me.columnالمدرسة = New Global.System.Data.DataColumn("المدرسة", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnالمدرسة)
            Me.columnالتاريخ = New Global.System.Data.DataColumn("التاريخ", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnالتاريخ)
            Me.columnصورة_1 = New Global.System.Data.DataColumn("صورة_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnصورة_1)
            Me.columnصورة_2 = New Global.System.Data.DataColumn("صورة_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnصورة_2)
            Me.columnصورة_3 = New Global.System.Data.DataColumn("صورة_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnصورة_3)
            Me.columnصورة_4 = New Global.System.Data.DataColumn("صورة_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnصورة_4)
            ' The final true argument makes this unique constraint the table's primary key.
            ' FindByالمعرف depends on that key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnالمعرف}, true))
            Me.columnالمعرف.AutoIncrement = true
            ' A seed and step of -1 give new rows the keys -1, -2, -3 and so on, which keeps them
            ' below zero.
            Me.columnالمعرف.AutoIncrementSeed = -1
            Me.columnالمعرف.AutoIncrementStep = -1
            ' Together with Unique, this means every row must carry a distinct, non-null المعرف.
            Me.columnالمعرف.AllowDBNull = false
            Me.columnالمعرف.Unique = true
            ' Strings longer than these limits are rejected when the value is assigned, not later.
            Me.columnالإنجاز.MaxLength = 255
            Me.columnالمدرسة.MaxLength = 80
            ' The four صورة columns get the same length cap.
            Me.columnصورة_1.MaxLength = 536870910
            Me.columnصورة_2.MaxLength = 536870910
            Me.columnصورة_3.MaxLength = 536870910
            Me.columnصورة_4.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newج_ملف_إنجاز_المعلمRow() As ج_ملف_إنجاز_المعلمRow
            Return CType(Me.NewRow,ج_ملف_إنجاز_المعلمRow)
        End Function
        
        ''' <summary>
        ''' NewRow calls this, so every row the table creates, including rows filled by a load, is a
        ''' ج_ملف_إنجاز_المعلمRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ج_ملف_إنجاز_المعلمRow(builder)
        End Function
        
        ''' <summary>
        ''' The base table uses this to learn the typed row class, for example when it builds row
        ''' arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ج_ملف_إنجاز_المعلمRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so the base RowChanged event fires before the typed
            ' one.
            MyBase.OnRowChanged(e)
            ' Checking the event's backing delegate skips building event args when nobody has
            ' subscribed.
            If (Not (Me.ج_ملف_إنجاز_المعلمRowChangedEvent) Is Nothing) Then
                RaiseEvent ج_ملف_إنجاز_المعلمRowChanged(Me, New ج_ملف_إنجاز_المعلمRowChangeEvent(CType(e.Row,ج_ملف_إنجاز_المعلمRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before the change is committed. An exception thrown by a subscriber to either
            ' event cancels the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.ج_ملف_إنجاز_المعلمRowChangingEvent) Is Nothing) Then
                RaiseEvent ج_ملف_إنجاز_المعلمRowChanging(Me, New ج_ملف_إنجاز_المعلمRowChangeEvent(CType(e.Row,ج_ملف_إنجاز_المعلمRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The row is already marked deleted by this point, so reading its current values would
            ' throw.
            MyBase.OnRowDeleted(e)
            If (Not (Me.ج_ملف_إنجاز_المعلمRowDeletedEvent) Is Nothing) Then
                RaiseEvent ج_ملف_إنجاز_المعلمRowDeleted(Me, New ج_ملف_إنجاز_المعلمRowChangeEvent(CType(e.Row,ج_ملف_إنجاز_المعلمRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before the delete. Like RowChanging, a handler can stop it by throwing.
            MyBase.OnRowDeleting(e)
            If (Not (Me.ج_ملف_إنجاز_المعلمRowDeletingEvent) Is Nothing) Then
                RaiseEvent ج_ملف_إنجاز_المعلمRowDeleting(Me, New ج_ملف_إنجاز_المعلمRowChangeEvent(CType(e.Row,ج_ملف_إنجاز_المعلمRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removeج_ملف_إنجاز_المعلمRow(ByVal row As ج_ملف_إنجاز_المعلمRow)
            ' Rows.Remove acts like Delete followed by AcceptChanges. The row leaves the table
            ' with no deleted state kept, so change tracking no longer lists it.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The complex type is built fresh on each call. Only the dataset schema added to xs is
            ' shared between callers.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A temporary dataset supplies the namespace and the schema that describe this table.
            Dim ds As ElnetraDataSet = New ElnetraDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' The first wildcard allows zero or more elements from the XML Schema namespace. Lax
            ' processing validates them only when a declaration is available.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The second wildcard keeps the default MaxOccurs of 1, so exactly one diffgram
            ' element is expected.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace and table type name let the reader match the XML back to this
            ' typed table.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ج_ملف_إنجاز_المعلمDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Adds the schema only when no schema with the same target namespace and the same
            ' serialized bytes is already in the set, so repeated calls do not register
            ' duplicates.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once to s1 and then compared against each
                    ' candidate, which is rewritten into s2.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate so that bytes from the previous
                        ' schema do not remain.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot match, so the byte loop runs only
                        ' when the lengths are equal.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads the two streams one byte at a time and stops at the first pair
                            ' that differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' If s1 was read to its end, the schema counts as already present. The
                            ' type is returned without adding anything.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' These run on every exit, including the early Return inside the loop, so both
                    ' memory streams are closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no candidate matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ج_موهبةDataTable
        Inherits Global.System.Data.TypedTableBase(Of ج_موهبةRow)
        
        ''' <summary>
        ''' BeginInit and EndInit wrap InitClass so the columns and constraints are finished as one
        ''' initialization step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before the columns so the table already has its name while it
            ' is being built.
            Me.TableName = "ج_موهبة"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from an untyped table of the same shape. The source table must belong to
        ''' a DataSet, because table.DataSet is dereferenced on the next lines.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the
            ' dataset's values. Otherwise the new table keeps its own values for these properties.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from serialized data. InitVars then
            ' rebinds the column fields to them, because InitClass is not run on this path.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property سجل_الطالبColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the field set by InitClass or InitVars. It is Nothing if neither has
                ' run.
                Return Me.columnسجل_الطالب
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property الصفColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnالصف
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property الفصلColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnالفصل
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property مجال_الموهبةColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnمجال_الموهبة
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property بيان_الموهبةColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnبيان_الموهبة
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property تاريخ_الترشيحColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnتاريخ_الترشيح
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ملاحظاتColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnملاحظات
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Mirrors Rows.Count, as in the other table.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ج_موهبةRow
            Get
                ' The Rows collection throws for an out-of-range index, just as in the other
                ' table's indexer.
                Return CType(Me.Rows(index),ج_موهبةRow)
            End Get
        End Property
        
        ''' <summary>
        ''' This event is meant to carry the same typed row and action as the base RowChanging
        ''' notification.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ج_موهبةRowChanging As ج_موهبةRowChangeEventHandler
        
    End Class
    
End Class
