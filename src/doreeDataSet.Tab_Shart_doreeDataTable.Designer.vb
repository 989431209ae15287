Option Strict Off
Option Explicit On

Partial Public Class doreeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Tab_Shart_doreeDataTable
        Inherits Global.System.Data.TypedTableBase(Of Tab_Shart_doreeRow)
        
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
        Public ReadOnly Property id_shartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_shart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property team1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnteam1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property team2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnteam2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property team3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnteam3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property team4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnteam4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property team5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnteam5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property team6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnteam6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property team7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnteam7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property team8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnteam8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property team9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnteam9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property team10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnteam10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property team11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnteam11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property team12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnteam12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property team13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnteam13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property team14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnteam14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property team15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnteam15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property team16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnteam16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property team17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnteam17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property team18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnteam18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property team19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnteam19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property team20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnteam20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property team21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnteam21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property team22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnteam22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property team23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnteam23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property team24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnteam24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property team25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnteam25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property team26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnteam26
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property team27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnteam27
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property team28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnteam28
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property team29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnteam29
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property team30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnteam30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property team31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnteam31
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property team32Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnteam32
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Tab_Shart_doreeRow
            Get
                Return CType(Me.Rows(index),Tab_Shart_doreeRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Tab_Shart_doreeRowChanging As Tab_Shart_doreeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Tab_Shart_doreeRowChanged As Tab_Shart_doreeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Tab_Shart_doreeRowDeleting As Tab_Shart_doreeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Tab_Shart_doreeRowDeleted As Tab_Shart_doreeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddTab_Shart_doreeRow(ByVal row As Tab_Shart_doreeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddTab_Shart_doreeRow( _
                    ByVal team1 As String,  _
                    ByVal team2 As String,  _
                    ByVal team3 As String,  _
                    ByVal team4 As String,  _
                    ByVal team5 As String,  _
                    ByVal team6 As String,  _
                    ByVal team7 As String,  _
                    ByVal team8 As String,  _
                    ByVal team9 As String,  _
                    ByVal team10 As String,  _
                    ByVal team11 As String,  _
                    ByVal team12 As String,  _
                    ByVal team13 As String,  _
                    ByVal team14 As String,  _
                    ByVal team15 As String,  _
                    ByVal team16 As String,  _
                    ByVal team17 As String,  _
                    ByVal team18 As String,  _
                    ByVal team19 As String,  _
                    ByVal team20 As String,  _
                    ByVal team21 As String,  _
                    ByVal team22 As String,  _
                    ByVal team23 As String,  _
                    ByVal team24 As String,  _
                    ByVal team25 As String,  _
                    ByVal team26 As String,  _
                    ByVal team27 As String,  _
                    ByVal team28 As String,  _
                    ByVal team29 As String,  _
                    ByVal team30 As String,  _
                    ByVal team31 As String,  _
                    ByVal team32 As String) As Tab_Shart_doreeRow
            Dim rowTab_Shart_doreeRow As Tab_Shart_doreeRow = CType(Me.NewRow,Tab_Shart_doreeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, team1, team2, team3, team4, team5, team6, team7, team8, team9, team10, team11, team12, team13, team14, team15, team16, team17, team18, team19, team20, team21, team22, team23, team24, team25, team26, team27, team28, team29, team30, team31, team32}
            rowTab_Shart_doreeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTab_Shart_doreeRow)
            Return rowTab_Shart_doreeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByid_shart(ByVal id_shart As Integer) As Tab_Shart_doreeRow
            Return CType(Me.Rows.Find(New Object() {id_shart}),Tab_Shart_doreeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Tab_Shart_doreeDataTable = CType(MyBase.Clone,Tab_Shart_doreeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Tab_Shart_doreeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid_shart = MyBase.Columns("id_shart")
            Me.columnteam1 = MyBase.Columns("team1")
            Me.columnteam2 = MyBase.Columns("team2")
            Me.columnteam3 = MyBase.Columns("team3")
            Me.columnteam4 = MyBase.Columns("team4")
            Me.columnteam5 = MyBase.Columns("team5")
            Me.columnteam6 = MyBase.Columns("team6")
            Me.columnteam7 = MyBase.Columns("team7")
            Me.columnteam8 = MyBase.Columns("team8")
            Me.columnteam9 = MyBase.Columns("team9")
            Me.columnteam10 = MyBase.Columns("team10")
            Me.columnteam11 = MyBase.Columns("team11")
            Me.columnteam12 = MyBase.Columns("team12")
            Me.columnteam13 = MyBase.Columns("team13")
            Me.columnteam14 = MyBase.Columns("team14")
            Me.columnteam15 = MyBase.Columns("team15")
            Me.columnteam16 = MyBase.Columns("team16")
            Me.columnteam17 = MyBase.Columns("team17")
            Me.columnteam18 = MyBase.Columns("team18")
            Me.columnteam19 = MyBase.Columns("team19")
            Me.columnteam20 = MyBase.Columns("team20")
            Me.columnteam21 = MyBase.Columns("team21")
            Me.columnteam22 = MyBase.Columns("team22")
            Me.columnteam23 = MyBase.Columns("team23")
            Me.columnteam24 = MyBase.Columns("team24")
            Me.columnteam25 = MyBase.Columns("team25")
            Me.columnteam26 = MyBase.Columns("team26")
            Me.columnteam27 = MyBase.Columns("team27")
            Me.columnteam28 = MyBase.Columns("team28")
            Me.columnteam29 = MyBase.Columns("team29")
            Me.columnteam30 = MyBase.Columns("team30")
            Me.columnteam31 = MyBase.Columns("team31")
            Me.columnteam32 = MyBase.Columns("team32")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid_shart = New Global.System.Data.DataColumn("id_shart", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_shart)
            Me.columnteam1 = New Global.System.Data.DataColumn("team1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnteam1)
            Me.columnteam2 = New Global.System.Data.DataColumn("team2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnteam2)
            Me.columnteam3 = New Global.System.Data.DataColumn("team3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnteam3)
            Me.columnteam4 = New Global.System.Data.DataColumn("team4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnteam4)
            Me.columnteam5 = New Global.System.Data.DataColumn("team5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnteam5)
            Me.columnteam6 = New Global.System.Data.DataColumn("team6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnteam6)
            Me.columnteam7 = New Global.System.Data.DataColumn("team7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnteam7)
            Me.columnteam8 = New Global.System.Data.DataColumn("team8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnteam8)
            Me.columnteam9 = New Global.System.Data.DataColumn("team9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnteam9)
            Me.columnteam10 = New Global.System.Data.DataColumn("team10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnteam10)
            Me.columnteam11 = New Global.System.Data.DataColumn("team11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnteam11)
            Me.columnteam12 = New Global.System.Data.DataColumn("team12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnteam12)
            Me.columnteam13 = New Global.System.Data.DataColumn("team13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnteam13)
            Me.columnteam14 = New Global.System.Data.DataColumn("team14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnteam14)
            Me.columnteam15 = New Global.System.Data.DataColumn("team15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnteam15)
            Me.columnteam16 = New Global.System.Data.DataColumn("team16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnteam16)
            Me.columnteam17 = New Global.System.Data.DataColumn("team17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnteam17)
            Me.columnteam18 = New Global.System.Data.DataColumn("team18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnteam18)
            Me.columnteam19 = New Global.System.Data.DataColumn("team19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnteam19)
            Me.columnteam20 = New Global.System.Data.DataColumn("team20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnteam20)
            Me.columnteam21 = New Global.System.Data.DataColumn("team21", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnteam21)
            Me.columnteam22 = New Global.System.Data.DataColumn("team22", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnteam22)
            Me.columnteam23 = New Global.System.Data.DataColumn("team23", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnteam23)
            Me.columnteam24 = New Global.System.Data.DataColumn("team24", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnteam24)
            Me.columnteam25 = New Global.System.Data.DataColumn("team25", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnteam25)
            Me.columnteam26 = New Global.System.Data.DataColumn("team26", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnteam26)
            Me.columnteam27 = New Global.System.Data.DataColumn("team27", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnteam27)
            Me.columnteam28 = New Global.System.Data.DataColumn("team28", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnteam28)
            Me.columnteam29 = New Global.System.Data.DataColumn("team29", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnteam29)
            Me.columnteam30 = New Global.System.Data.DataColumn("team30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnteam30)
            Me.columnteam31 = New Global.System.Data.DataColumn("team31", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnteam31)
            Me.columnteam32 = New Global.System.Data.DataColumn("team32", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnteam32)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_shart}, true))
            Me.columnid_shart.AutoIncrement = true
            Me.columnid_shart.AutoIncrementSeed = -1
            Me.columnid_shart.AutoIncrementStep = -1
            Me.columnid_shart.AllowDBNull = false
            Me.columnid_shart.Unique = true
            Me.columnteam1.MaxLength = 255
            Me.columnteam2.MaxLength = 255
            Me.columnteam3.MaxLength = 255
            Me.columnteam4.MaxLength = 255
            Me.columnteam5.MaxLength = 255
            Me.columnteam6.MaxLength = 255
            Me.columnteam7.MaxLength = 255
            Me.columnteam8.MaxLength = 255
            Me.columnteam9.MaxLength = 255
            Me.columnteam10.MaxLength = 255
            Me.columnteam11.MaxLength = 255
            Me.columnteam12.MaxLength = 255
            Me.columnteam13.MaxLength = 255
            Me.columnteam14.MaxLength = 255
            Me.columnteam15.MaxLength = 255
            Me.columnteam16.MaxLength = 255
            Me.columnteam17.MaxLength = 255
            Me.columnteam18.MaxLength = 255
            Me.columnteam19.MaxLength = 255
            Me.columnteam20.MaxLength = 255
            Me.columnteam21.MaxLength = 255
            Me.columnteam22.MaxLength = 255
            Me.columnteam23.MaxLength = 255
            Me.columnteam24.MaxLength = 255
            Me.columnteam25.MaxLength = 255
            Me.columnteam26.MaxLength = 255
            Me.columnteam27.MaxLength = 255
            Me.columnteam28.MaxLength = 255
            Me.columnteam29.MaxLength = 255
            Me.columnteam30.MaxLength = 255
            Me.columnteam31.MaxLength = 255
            Me.columnteam32.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewTab_Shart_doreeRow() As Tab_Shart_doreeRow
            Return CType(Me.NewRow,Tab_Shart_doreeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Tab_Shart_doreeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Tab_Shart_doreeRow)
        End Function
        
    End Class
    
End Class
