Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Tab_DOREERow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTeam_winningNull() As Boolean
            Return Me.IsNull(Me.tableTab_DOREE.Team_winningColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTeam_winningNull()
            Me(Me.tableTab_DOREE.Team_winningColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHKM_noNull() As Boolean
            Return Me.IsNull(Me.tableTab_DOREE.HKM_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHKM_noNull()
            Me(Me.tableTab_DOREE.HKM_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdoree_typeNull() As Boolean
            Return Me.IsNull(Me.tableTab_DOREE.doree_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdoree_typeNull()
            Me(Me.tableTab_DOREE.doree_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdoree_type2Null() As Boolean
            Return Me.IsNull(Me.tableTab_DOREE.doree_type2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdoree_type2Null()
            Me(Me.tableTab_DOREE.doree_type2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Tab_DOREE_SHROOTRow
        Inherits Global.System.Data.DataRow
        
        Private tableTab_DOREE_SHROOT As Tab_DOREE_SHROOTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTab_DOREE_SHROOT = CType(Me.Table,Tab_DOREE_SHROOTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property المعرف() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTab_DOREE_SHROOT.المعرفColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'المعرف' in table 'Tab_DOREE_SHROOT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_DOREE_SHROOT.المعرفColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property شروط_دوري() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_DOREE_SHROOT.شروط_دوريColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'شروط_دوري' in table 'Tab_DOREE_SHROOT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_DOREE_SHROOT.شروط_دوريColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsالمعرفNull() As Boolean
            Return Me.IsNull(Me.tableTab_DOREE_SHROOT.المعرفColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetالمعرفNull()
            Me(Me.tableTab_DOREE_SHROOT.المعرفColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isشروط_دوريNull() As Boolean
            Return Me.IsNull(Me.tableTab_DOREE_SHROOT.شروط_دوريColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setشروط_دوريNull()
            Me(Me.tableTab_DOREE_SHROOT.شروط_دوريColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Tab_EKTBARRow
        Inherits Global.System.Data.DataRow
        
        Private tableTab_EKTBAR As Tab_EKTBARDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTab_EKTBAR = CType(Me.Table,Tab_EKTBARDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property student_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_EKTBAR.student_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'student_id' in table 'Tab_EKTBAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_EKTBAR.student_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MoWdbh_1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTab_EKTBAR.MoWdbh_1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MoWdbh_1' in table 'Tab_EKTBAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_EKTBAR.MoWdbh_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Moshrkh_1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTab_EKTBAR.Moshrkh_1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Moshrkh_1' in table 'Tab_EKTBAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_EKTBAR.Moshrkh_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ektbar_f1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTab_EKTBAR.ektbar_f1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ektbar_f1' in table 'Tab_EKTBAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_EKTBAR.ektbar_f1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ektbar_f2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTab_EKTBAR.ektbar_f2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ektbar_f2' in table 'Tab_EKTBAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_EKTBAR.ektbar_f2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ektibar_finl_fasl_1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTab_EKTBAR.Ektibar_finl_fasl_1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ektibar_finl_fasl_1' in table 'Tab_EKTBAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_EKTBAR.Ektibar_finl_fasl_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MoWdbh_2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTab_EKTBAR.MoWdbh_2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MoWdbh_2' in table 'Tab_EKTBAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_EKTBAR.MoWdbh_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Moshrkh_2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTab_EKTBAR.Moshrkh_2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Moshrkh_2' in table 'Tab_EKTBAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_EKTBAR.Moshrkh_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ektbar_f1_2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTab_EKTBAR.ektbar_f1_2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ektbar_f1_2' in table 'Tab_EKTBAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_EKTBAR.ektbar_f1_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ektbar_f2_2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTab_EKTBAR.ektbar_f2_2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ektbar_f2_2' in table 'Tab_EKTBAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_EKTBAR.ektbar_f2_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ektibar_finl_fasl_2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTab_EKTBAR.Ektibar_finl_fasl_2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ektibar_finl_fasl_2' in table 'Tab_EKTBAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_EKTBAR.Ektibar_finl_fasl_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isstudent_idNull() As Boolean
            Return Me.IsNull(Me.tableTab_EKTBAR.student_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setstudent_idNull()
            Me(Me.tableTab_EKTBAR.student_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMoWdbh_1Null() As Boolean
            Return Me.IsNull(Me.tableTab_EKTBAR.MoWdbh_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMoWdbh_1Null()
            Me(Me.tableTab_EKTBAR.MoWdbh_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMoshrkh_1Null() As Boolean
            Return Me.IsNull(Me.tableTab_EKTBAR.Moshrkh_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMoshrkh_1Null()
            Me(Me.tableTab_EKTBAR.Moshrkh_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isektbar_f1Null() As Boolean
            Return Me.IsNull(Me.tableTab_EKTBAR.ektbar_f1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setektbar_f1Null()
            Me(Me.tableTab_EKTBAR.ektbar_f1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isektbar_f2Null() As Boolean
            Return Me.IsNull(Me.tableTab_EKTBAR.ektbar_f2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setektbar_f2Null()
            Me(Me.tableTab_EKTBAR.ektbar_f2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEktibar_finl_fasl_1Null() As Boolean
            Return Me.IsNull(Me.tableTab_EKTBAR.Ektibar_finl_fasl_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEktibar_finl_fasl_1Null()
            Me(Me.tableTab_EKTBAR.Ektibar_finl_fasl_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMoWdbh_2Null() As Boolean
            Return Me.IsNull(Me.tableTab_EKTBAR.MoWdbh_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMoWdbh_2Null()
            Me(Me.tableTab_EKTBAR.MoWdbh_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMoshrkh_2Null() As Boolean
            Return Me.IsNull(Me.tableTab_EKTBAR.Moshrkh_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMoshrkh_2Null()
            Me(Me.tableTab_EKTBAR.Moshrkh_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isektbar_f1_2Null() As Boolean
            Return Me.IsNull(Me.tableTab_EKTBAR.ektbar_f1_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setektbar_f1_2Null()
            Me(Me.tableTab_EKTBAR.ektbar_f1_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isektbar_f2_2Null() As Boolean
            Return Me.IsNull(Me.tableTab_EKTBAR.ektbar_f2_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setektbar_f2_2Null()
            Me(Me.tableTab_EKTBAR.ektbar_f2_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEktibar_finl_fasl_2Null() As Boolean
            Return Me.IsNull(Me.tableTab_EKTBAR.Ektibar_finl_fasl_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEktibar_finl_fasl_2Null()
            Me(Me.tableTab_EKTBAR.Ektibar_finl_fasl_2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Tab_GMAHRow
        Inherits Global.System.Data.DataRow
        
        Private tableTab_GMAH As Tab_GMAHDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTab_GMAH = CType(Me.Table,Tab_GMAHDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_Gmah() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTab_GMAH.id_GmahColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_Gmah' in table 'Tab_GMAH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_GMAH.id_GmahColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Name_Gmah() As String
            Get
                Return CType(Me(Me.tableTab_GMAH.Name_GmahColumn),String)
            End Get
            Set
                Me(Me.tableTab_GMAH.Name_GmahColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isid_GmahNull() As Boolean
            Return Me.IsNull(Me.tableTab_GMAH.id_GmahColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setid_GmahNull()
            Me(Me.tableTab_GMAH.id_GmahColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetTab_GMAH_MHamRows() As Tab_GMAH_MHamRow()
            If (Me.Table.ChildRelations("{A7F40FAA-EE6C-40B9-B830-714A57E82B17}") Is Nothing) Then
                Return New Tab_GMAH_MHamRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("{A7F40FAA-EE6C-40B9-B830-714A57E82B17}")),Tab_GMAH_MHamRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Tab_GroupRow
        Inherits Global.System.Data.DataRow
        
        Private tableTab_Group As Tab_GroupDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTab_Group = CType(Me.Table,Tab_GroupDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Group_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Group.Group_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Group_ID' in table 'Tab_Group' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Group.Group_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Name_Group() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Group.Name_GroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name_Group' in table 'Tab_Group' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Group.Name_GroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGroup_IDNull() As Boolean
            Return Me.IsNull(Me.tableTab_Group.Group_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGroup_IDNull()
            Me(Me.tableTab_Group.Group_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsName_GroupNull() As Boolean
            Return Me.IsNull(Me.tableTab_Group.Name_GroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetName_GroupNull()
            Me(Me.tableTab_Group.Name_GroupColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
