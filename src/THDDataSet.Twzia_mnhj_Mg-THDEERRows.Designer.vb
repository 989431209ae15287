Option Strict Off
Option Explicit On

Partial Public Class THDDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Twzia_mnhj_MgRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MsLsL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTwzia_mnhj_Mg.MsLsLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MsLsL' in table 'Twzia_mnhj_Mg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTwzia_mnhj_Mg.MsLsLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property date_in() As String
            Get
                Try 
                    Return CType(Me(Me.tableTwzia_mnhj_Mg.date_inColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_in' in table 'Twzia_mnhj_Mg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTwzia_mnhj_Mg.date_inColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property date_to() As String
            Get
                Try 
                    Return CType(Me(Me.tableTwzia_mnhj_Mg.date_toColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_to' in table 'Twzia_mnhj_Mg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTwzia_mnhj_Mg.date_toColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property alWeek() As String
            Get
                Try 
                    Return CType(Me(Me.tableTwzia_mnhj_Mg.alWeekColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'alWeek' in table 'Twzia_mnhj_Mg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTwzia_mnhj_Mg.alWeekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property alWHDAH() As String
            Get
                Try 
                    Return CType(Me(Me.tableTwzia_mnhj_Mg.alWHDAHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'alWHDAH' in table 'Twzia_mnhj_Mg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTwzia_mnhj_Mg.alWHDAHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property alMharh() As String
            Get
                Try 
                    Return CType(Me(Me.tableTwzia_mnhj_Mg.alMharhColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'alMharh' in table 'Twzia_mnhj_Mg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTwzia_mnhj_Mg.alMharhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property alWHDAH2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTwzia_mnhj_Mg.alWHDAH2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'alWHDAH2' in table 'Twzia_mnhj_Mg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTwzia_mnhj_Mg.alWHDAH2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property alMharh2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTwzia_mnhj_Mg.alMharh2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'alMharh2' in table 'Twzia_mnhj_Mg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTwzia_mnhj_Mg.alMharh2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property alWHDAH3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTwzia_mnhj_Mg.alWHDAH3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'alWHDAH3' in table 'Twzia_mnhj_Mg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTwzia_mnhj_Mg.alWHDAH3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property alMharh3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTwzia_mnhj_Mg.alMharh3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'alMharh3' in table 'Twzia_mnhj_Mg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTwzia_mnhj_Mg.alMharh3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property alWHDAH4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTwzia_mnhj_Mg.alWHDAH4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'alWHDAH4' in table 'Twzia_mnhj_Mg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTwzia_mnhj_Mg.alWHDAH4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property alMharh4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTwzia_mnhj_Mg.alMharh4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'alMharh4' in table 'Twzia_mnhj_Mg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTwzia_mnhj_Mg.alMharh4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property alWHDAH5() As String
            Get
                Try 
                    Return CType(Me(Me.tableTwzia_mnhj_Mg.alWHDAH5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'alWHDAH5' in table 'Twzia_mnhj_Mg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTwzia_mnhj_Mg.alWHDAH5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property alMharh5() As String
            Get
                Try 
                    Return CType(Me(Me.tableTwzia_mnhj_Mg.alMharh5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'alMharh5' in table 'Twzia_mnhj_Mg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTwzia_mnhj_Mg.alMharh5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property alSAF() As String
            Get
                Try 
                    Return CType(Me(Me.tableTwzia_mnhj_Mg.alSAFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'alSAF' in table 'Twzia_mnhj_Mg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTwzia_mnhj_Mg.alSAFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMsLsLNull() As Boolean
            Return Me.IsNull(Me.tableTwzia_mnhj_Mg.MsLsLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMsLsLNull()
            Me(Me.tableTwzia_mnhj_Mg.MsLsLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdate_inNull() As Boolean
            Return Me.IsNull(Me.tableTwzia_mnhj_Mg.date_inColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdate_inNull()
            Me(Me.tableTwzia_mnhj_Mg.date_inColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdate_toNull() As Boolean
            Return Me.IsNull(Me.tableTwzia_mnhj_Mg.date_toColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdate_toNull()
            Me(Me.tableTwzia_mnhj_Mg.date_toColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsalWeekNull() As Boolean
            Return Me.IsNull(Me.tableTwzia_mnhj_Mg.alWeekColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetalWeekNull()
            Me(Me.tableTwzia_mnhj_Mg.alWeekColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsalWHDAHNull() As Boolean
            Return Me.IsNull(Me.tableTwzia_mnhj_Mg.alWHDAHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetalWHDAHNull()
            Me(Me.tableTwzia_mnhj_Mg.alWHDAHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsalMharhNull() As Boolean
            Return Me.IsNull(Me.tableTwzia_mnhj_Mg.alMharhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetalMharhNull()
            Me(Me.tableTwzia_mnhj_Mg.alMharhColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsalWHDAH2Null() As Boolean
            Return Me.IsNull(Me.tableTwzia_mnhj_Mg.alWHDAH2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetalWHDAH2Null()
            Me(Me.tableTwzia_mnhj_Mg.alWHDAH2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsalMharh2Null() As Boolean
            Return Me.IsNull(Me.tableTwzia_mnhj_Mg.alMharh2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetalMharh2Null()
            Me(Me.tableTwzia_mnhj_Mg.alMharh2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsalWHDAH3Null() As Boolean
            Return Me.IsNull(Me.tableTwzia_mnhj_Mg.alWHDAH3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetalWHDAH3Null()
            Me(Me.tableTwzia_mnhj_Mg.alWHDAH3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsalMharh3Null() As Boolean
            Return Me.IsNull(Me.tableTwzia_mnhj_Mg.alMharh3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetalMharh3Null()
            Me(Me.tableTwzia_mnhj_Mg.alMharh3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsalWHDAH4Null() As Boolean
            Return Me.IsNull(Me.tableTwzia_mnhj_Mg.alWHDAH4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetalWHDAH4Null()
            Me(Me.tableTwzia_mnhj_Mg.alWHDAH4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsalMharh4Null() As Boolean
            Return Me.IsNull(Me.tableTwzia_mnhj_Mg.alMharh4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetalMharh4Null()
            Me(Me.tableTwzia_mnhj_Mg.alMharh4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsalWHDAH5Null() As Boolean
            Return Me.IsNull(Me.tableTwzia_mnhj_Mg.alWHDAH5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetalWHDAH5Null()
            Me(Me.tableTwzia_mnhj_Mg.alWHDAH5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsalMharh5Null() As Boolean
            Return Me.IsNull(Me.tableTwzia_mnhj_Mg.alMharh5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetalMharh5Null()
            Me(Me.tableTwzia_mnhj_Mg.alMharh5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsalSAFNull() As Boolean
            Return Me.IsNull(Me.tableTwzia_mnhj_Mg.alSAFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetalSAFNull()
            Me(Me.tableTwzia_mnhj_Mg.alSAFColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class THDEERRow
        Inherits Global.System.Data.DataRow
        
        Private tableTHDEER As THDEERDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTHDEER = CType(Me.Table,THDEERDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TH_id() As Integer
            Get
                Return CType(Me(Me.tableTHDEER.TH_idColumn),Integer)
            End Get
            Set
                Me(Me.tableTHDEER.TH_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FslDrasee() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHDEER.FslDraseeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FslDrasee' in table 'THDEER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHDEER.FslDraseeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SAF() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHDEER.SAFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SAF' in table 'THDEER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHDEER.SAFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Whdah() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHDEER.WhdahColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Whdah' in table 'THDEER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHDEER.WhdahColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Mharah() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHDEER.MharahColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mharah' in table 'THDEER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHDEER.MharahColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Hdf_mh() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHDEER.Hdf_mhColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hdf_mh' in table 'THDEER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHDEER.Hdf_mhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Hdf_bd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHDEER.Hdf_bdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hdf_bd' in table 'THDEER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHDEER.Hdf_bdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Hdf_marf() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHDEER.Hdf_marfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hdf_marf' in table 'THDEER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHDEER.Hdf_marfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LLoc_Th() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHDEER.LLoc_ThColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LLoc_Th' in table 'THDEER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHDEER.LLoc_ThColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
