Option Strict Off
Option Explicit On

Partial Public Class ElnetraDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class المهاراتRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetالمهارةNull()
            Me(Me.tableالمهارات.المهارةColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsالفترةNull() As Boolean
            Return Me.IsNull(Me.tableالمهارات.الفترةColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetالفترةNull()
            Me(Me.tableالمهارات.الفترةColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsالصفNull() As Boolean
            Return Me.IsNull(Me.tableالمهارات.الصفColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetالصفNull()
            Me(Me.tableالمهارات.الصفColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsalfslNull() As Boolean
            Return Me.IsNull(Me.tableالمهارات.alfslColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetalfslNull()
            Me(Me.tableالمهارات.alfslColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ج_المجالاتRow
        Inherits Global.System.Data.DataRow
        
        Private tableج_المجالات As ج_المجالاتDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableج_المجالات = CType(Me.Table,ج_المجالاتDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property المعرف() As Integer
            Get
                Return CType(Me(Me.tableج_المجالات.المعرفColumn),Integer)
            End Get
            Set
                Me(Me.tableج_المجالات.المعرفColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property المجال() As String
            Get
                Try 
                    Return CType(Me(Me.tableج_المجالات.المجالColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'المجال' in table 'ج_المجالات' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableج_المجالات.المجالColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsالمجالNull() As Boolean
            Return Me.IsNull(Me.tableج_المجالات.المجالColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetالمجالNull()
            Me(Me.tableج_المجالات.المجالColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ج_توزيع_المنهجRow
        Inherits Global.System.Data.DataRow
        
        Private tableج_توزيع_المنهج As ج_توزيع_المنهجDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableج_توزيع_المنهج = CType(Me.Table,ج_توزيع_المنهجDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property المعرف() As Integer
            Get
                Return CType(Me(Me.tableج_توزيع_المنهج.المعرفColumn),Integer)
            End Get
            Set
                Me(Me.tableج_توزيع_المنهج.المعرفColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property الاسبوع() As String
            Get
                Try 
                    Return CType(Me(Me.tableج_توزيع_المنهج.الاسبوعColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'الاسبوع' in table 'ج_توزيع_المنهج' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableج_توزيع_المنهج.الاسبوعColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property الفصل_الدراسي() As String
            Get
                Try 
                    Return CType(Me(Me.tableج_توزيع_المنهج.الفصل_الدراسيColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'الفصل_الدراسي' in table 'ج_توزيع_المنهج' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableج_توزيع_المنهج.الفصل_الدراسيColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property من_تاريخ() As Date
            Get
                Try 
                    Return CType(Me(Me.tableج_توزيع_المنهج.من_تاريخColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'من_تاريخ' in table 'ج_توزيع_المنهج' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableج_توزيع_المنهج.من_تاريخColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property الى_تاريخ() As Date
            Get
                Try 
                    Return CType(Me(Me.tableج_توزيع_المنهج.الى_تاريخColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'الى_تاريخ' in table 'ج_توزيع_المنهج' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableج_توزيع_المنهج.الى_تاريخColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property صف1() As String
            Get
                Try 
                    Return CType(Me(Me.tableج_توزيع_المنهج.صف1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'صف1' in table 'ج_توزيع_المنهج' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableج_توزيع_المنهج.صف1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property صف2() As String
            Get
                Try 
                    Return CType(Me(Me.tableج_توزيع_المنهج.صف2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'صف2' in table 'ج_توزيع_المنهج' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableج_توزيع_المنهج.صف2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property صف3() As String
            Get
                Try 
                    Return CType(Me(Me.tableج_توزيع_المنهج.صف3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'صف3' in table 'ج_توزيع_المنهج' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableج_توزيع_المنهج.صف3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property صف4() As String
            Get
                Try 
                    Return CType(Me(Me.tableج_توزيع_المنهج.صف4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'صف4' in table 'ج_توزيع_المنهج' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableج_توزيع_المنهج.صف4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property صف5() As String
            Get
                Try 
                    Return CType(Me(Me.tableج_توزيع_المنهج.صف5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'صف5' in table 'ج_توزيع_المنهج' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableج_توزيع_المنهج.صف5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property صف6() As String
            Get
                Try 
                    Return CType(Me(Me.tableج_توزيع_المنهج.صف6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'صف6' in table 'ج_توزيع_المنهج' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableج_توزيع_المنهج.صف6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property متوسط1() As String
            Get
                Try 
                    Return CType(Me(Me.tableج_توزيع_المنهج.متوسط1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'متوسط1' in table 'ج_توزيع_المنهج' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableج_توزيع_المنهج.متوسط1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property متوسط2() As String
            Get
                Try 
                    Return CType(Me(Me.tableج_توزيع_المنهج.متوسط2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'متوسط2' in table 'ج_توزيع_المنهج' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableج_توزيع_المنهج.متوسط2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property متوسط3() As String
            Get
                Try 
                    Return CType(Me(Me.tableج_توزيع_المنهج.متوسط3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'متوسط3' in table 'ج_توزيع_المنهج' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableج_توزيع_المنهج.متوسط3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ثانوي_مستوى1() As String
            Get
                Try 
                    Return CType(Me(Me.tableج_توزيع_المنهج.ثانوي_مستوى1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ثانوي_مستوى1' in table 'ج_توزيع_المنهج' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableج_توزيع_المنهج.ثانوي_مستوى1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ثانوي_مستوى2() As String
            Get
                Try 
                    Return CType(Me(Me.tableج_توزيع_المنهج.ثانوي_مستوى2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ثانوي_مستوى2' in table 'ج_توزيع_المنهج' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableج_توزيع_المنهج.ثانوي_مستوى2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ثانوي_مستوى3() As String
            Get
                Try 
                    Return CType(Me(Me.tableج_توزيع_المنهج.ثانوي_مستوى3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ثانوي_مستوى3' in table 'ج_توزيع_المنهج' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableج_توزيع_المنهج.ثانوي_مستوى3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ثانوي_مستوى4() As String
            Get
                Try 
                    Return CType(Me(Me.tableج_توزيع_المنهج.ثانوي_مستوى4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ثانوي_مستوى4' in table 'ج_توزيع_المنهج' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableج_توزيع_المنهج.ثانوي_مستوى4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ثانوي_مستوى5() As String
            Get
                Try 
                    Return CType(Me(Me.tableج_توزيع_المنهج.ثانوي_مستوى5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ثانوي_مستوى5' in table 'ج_توزيع_المنهج' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableج_توزيع_المنهج.ثانوي_مستوى5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ثانوي_مستوى6() As String
            Get
                Try 
                    Return CType(Me(Me.tableج_توزيع_المنهج.ثانوي_مستوى6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ثانوي_مستوى6' in table 'ج_توزيع_المنهج' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableج_توزيع_المنهج.ثانوي_مستوى6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property مقرر_بدنية() As String
            Get
                Try 
                    Return CType(Me(Me.tableج_توزيع_المنهج.مقرر_بدنيةColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'مقرر_بدنية' in table 'ج_توزيع_المنهج' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableج_توزيع_المنهج.مقرر_بدنيةColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsالاسبوعNull() As Boolean
            Return Me.IsNull(Me.tableج_توزيع_المنهج.الاسبوعColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetالاسبوعNull()
            Me(Me.tableج_توزيع_المنهج.الاسبوعColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isالفصل_الدراسيNull() As Boolean
            Return Me.IsNull(Me.tableج_توزيع_المنهج.الفصل_الدراسيColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setالفصل_الدراسيNull()
            Me(Me.tableج_توزيع_المنهج.الفصل_الدراسيColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isمن_تاريخNull() As Boolean
            Return Me.IsNull(Me.tableج_توزيع_المنهج.من_تاريخColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setمن_تاريخNull()
            Me(Me.tableج_توزيع_المنهج.من_تاريخColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isالى_تاريخNull() As Boolean
            Return Me.IsNull(Me.tableج_توزيع_المنهج.الى_تاريخColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setالى_تاريخNull()
            Me(Me.tableج_توزيع_المنهج.الى_تاريخColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isصف1Null() As Boolean
            Return Me.IsNull(Me.tableج_توزيع_المنهج.صف1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setصف1Null()
            Me(Me.tableج_توزيع_المنهج.صف1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isصف2Null() As Boolean
            Return Me.IsNull(Me.tableج_توزيع_المنهج.صف2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setصف2Null()
            Me(Me.tableج_توزيع_المنهج.صف2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isصف3Null() As Boolean
            Return Me.IsNull(Me.tableج_توزيع_المنهج.صف3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setصف3Null()
            Me(Me.tableج_توزيع_المنهج.صف3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isصف4Null() As Boolean
            Return Me.IsNull(Me.tableج_توزيع_المنهج.صف4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setصف4Null()
            Me(Me.tableج_توزيع_المنهج.صف4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isصف5Null() As Boolean
            Return Me.IsNull(Me.tableج_توزيع_المنهج.صف5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setصف5Null()
            Me(Me.tableج_توزيع_المنهج.صف5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isصف6Null() As Boolean
            Return Me.IsNull(Me.tableج_توزيع_المنهج.صف6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setصف6Null()
            Me(Me.tableج_توزيع_المنهج.صف6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isمتوسط1Null() As Boolean
            Return Me.IsNull(Me.tableج_توزيع_المنهج.متوسط1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setمتوسط1Null()
            Me(Me.tableج_توزيع_المنهج.متوسط1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isمتوسط2Null() As Boolean
            Return Me.IsNull(Me.tableج_توزيع_المنهج.متوسط2Column)
        End Function
        
    End Class
    
End Class
