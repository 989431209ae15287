Option Strict Off
Option Explicit On

Partial Public Class doreeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Tab_Shart_doreeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_shart() As Integer
            Get
                Return CType(Me(Me.tableTab_Shart_doree.id_shartColumn),Integer)
            End Get
            Set
                Me(Me.tableTab_Shart_doree.id_shartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property team1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Shart_doree.team1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'team1' in table 'Tab_Shart_doree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Shart_doree.team1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property team2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Shart_doree.team2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'team2' in table 'Tab_Shart_doree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Shart_doree.team2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property team3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Shart_doree.team3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'team3' in table 'Tab_Shart_doree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Shart_doree.team3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property team4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Shart_doree.team4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'team4' in table 'Tab_Shart_doree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Shart_doree.team4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property team5() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Shart_doree.team5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'team5' in table 'Tab_Shart_doree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Shart_doree.team5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property team6() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Shart_doree.team6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'team6' in table 'Tab_Shart_doree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Shart_doree.team6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property team7() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Shart_doree.team7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'team7' in table 'Tab_Shart_doree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Shart_doree.team7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property team8() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Shart_doree.team8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'team8' in table 'Tab_Shart_doree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Shart_doree.team8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property team9() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Shart_doree.team9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'team9' in table 'Tab_Shart_doree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Shart_doree.team9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property team10() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Shart_doree.team10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'team10' in table 'Tab_Shart_doree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Shart_doree.team10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property team11() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Shart_doree.team11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'team11' in table 'Tab_Shart_doree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Shart_doree.team11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property team12() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Shart_doree.team12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'team12' in table 'Tab_Shart_doree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Shart_doree.team12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property team13() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Shart_doree.team13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'team13' in table 'Tab_Shart_doree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Shart_doree.team13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property team14() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Shart_doree.team14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'team14' in table 'Tab_Shart_doree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Shart_doree.team14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property team15() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Shart_doree.team15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'team15' in table 'Tab_Shart_doree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Shart_doree.team15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property team16() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Shart_doree.team16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'team16' in table 'Tab_Shart_doree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Shart_doree.team16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property team17() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Shart_doree.team17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'team17' in table 'Tab_Shart_doree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Shart_doree.team17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property team18() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Shart_doree.team18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'team18' in table 'Tab_Shart_doree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Shart_doree.team18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property team19() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Shart_doree.team19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'team19' in table 'Tab_Shart_doree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Shart_doree.team19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property team20() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Shart_doree.team20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'team20' in table 'Tab_Shart_doree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Shart_doree.team20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property team21() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Shart_doree.team21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'team21' in table 'Tab_Shart_doree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Shart_doree.team21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property team22() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Shart_doree.team22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'team22' in table 'Tab_Shart_doree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Shart_doree.team22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property team23() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Shart_doree.team23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'team23' in table 'Tab_Shart_doree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Shart_doree.team23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property team24() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Shart_doree.team24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'team24' in table 'Tab_Shart_doree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Shart_doree.team24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property team25() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Shart_doree.team25Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'team25' in table 'Tab_Shart_doree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Shart_doree.team25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property team26() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Shart_doree.team26Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'team26' in table 'Tab_Shart_doree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Shart_doree.team26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property team27() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Shart_doree.team27Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'team27' in table 'Tab_Shart_doree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Shart_doree.team27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property team28() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Shart_doree.team28Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'team28' in table 'Tab_Shart_doree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Shart_doree.team28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property team29() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Shart_doree.team29Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'team29' in table 'Tab_Shart_doree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Shart_doree.team29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property team30() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Shart_doree.team30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'team30' in table 'Tab_Shart_doree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Shart_doree.team30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property team31() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Shart_doree.team31Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'team31' in table 'Tab_Shart_doree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Shart_doree.team31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property team32() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Shart_doree.team32Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'team32' in table 'Tab_Shart_doree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Shart_doree.team32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isteam1Null() As Boolean
            Return Me.IsNull(Me.tableTab_Shart_doree.team1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setteam1Null()
            Me(Me.tableTab_Shart_doree.team1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isteam2Null() As Boolean
            Return Me.IsNull(Me.tableTab_Shart_doree.team2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setteam2Null()
            Me(Me.tableTab_Shart_doree.team2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isteam3Null() As Boolean
            Return Me.IsNull(Me.tableTab_Shart_doree.team3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setteam3Null()
            Me(Me.tableTab_Shart_doree.team3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isteam4Null() As Boolean
            Return Me.IsNull(Me.tableTab_Shart_doree.team4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setteam4Null()
            Me(Me.tableTab_Shart_doree.team4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isteam5Null() As Boolean
            Return Me.IsNull(Me.tableTab_Shart_doree.team5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setteam5Null()
            Me(Me.tableTab_Shart_doree.team5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isteam6Null() As Boolean
            Return Me.IsNull(Me.tableTab_Shart_doree.team6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setteam6Null()
            Me(Me.tableTab_Shart_doree.team6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isteam7Null() As Boolean
            Return Me.IsNull(Me.tableTab_Shart_doree.team7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setteam7Null()
            Me(Me.tableTab_Shart_doree.team7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isteam8Null() As Boolean
            Return Me.IsNull(Me.tableTab_Shart_doree.team8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setteam8Null()
            Me(Me.tableTab_Shart_doree.team8Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
