Partial Public Class ElnetraDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Tab_PLAY_NumberRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Number_play() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTab_PLAY_Number.Number_playColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Number_play' in table 'Tab_PLAY_Number' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_PLAY_Number.Number_playColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNumber_playNull() As Boolean
            Return Me.IsNull(Me.tableTab_PLAY_Number.Number_playColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNumber_playNull()
            Me(Me.tableTab_PLAY_Number.Number_playColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Tab_ReportRow
        Inherits Global.System.Data.DataRow
        
        Private tableTab_Report As Tab_ReportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTab_Report = CType(Me.Table,Tab_ReportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property name_Repo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Report.name_RepoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name_Repo' in table 'Tab_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Report.name_RepoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property asm_r() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Report.asm_rColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'asm_r' in table 'Tab_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Report.asm_rColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property noa() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Report.noaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'noa' in table 'Tab_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Report.noaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ترتيب() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTab_Report.ترتيبColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ترتيب' in table 'Tab_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Report.ترتيبColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MRhalh() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTab_Report.MRhalhColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MRhalh' in table 'Tab_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Report.MRhalhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isname_RepoNull() As Boolean
            Return Me.IsNull(Me.tableTab_Report.name_RepoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setname_RepoNull()
            Me(Me.tableTab_Report.name_RepoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isasm_rNull() As Boolean
            Return Me.IsNull(Me.tableTab_Report.asm_rColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setasm_rNull()
            Me(Me.tableTab_Report.asm_rColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnoaNull() As Boolean
            Return Me.IsNull(Me.tableTab_Report.noaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnoaNull()
            Me(Me.tableTab_Report.noaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsترتيبNull() As Boolean
            Return Me.IsNull(Me.tableTab_Report.ترتيبColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetترتيبNull()
            Me(Me.tableTab_Report.ترتيبColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMRhalhNull() As Boolean
            Return Me.IsNull(Me.tableTab_Report.MRhalhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMRhalhNull()
            Me(Me.tableTab_Report.MRhalhColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Tab_sgl_asnaf_ohadRow
        Inherits Global.System.Data.DataRow
        
        Private tableTab_sgl_asnaf_ohad As Tab_sgl_asnaf_ohadDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTab_sgl_asnaf_ohad = CType(Me.Table,Tab_sgl_asnaf_ohadDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property alsnf() As String
            Get
                Return CType(Me(Me.tableTab_sgl_asnaf_ohad.alsnfColumn),String)
            End Get
            Set
                Me(Me.tableTab_sgl_asnaf_ohad.alsnfColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Tab_sgl_Banwd_MsroofRow
        Inherits Global.System.Data.DataRow
        
        Private tableTab_sgl_Banwd_Msroof As Tab_sgl_Banwd_MsroofDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTab_sgl_Banwd_Msroof = CType(Me.Table,Tab_sgl_Banwd_MsroofDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property band_id() As Integer
            Get
                Return CType(Me(Me.tableTab_sgl_Banwd_Msroof.band_idColumn),Integer)
            End Get
            Set
                Me(Me.tableTab_sgl_Banwd_Msroof.band_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property bnd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_sgl_Banwd_Msroof.bndColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bnd' in table 'Tab_sgl_Banwd_Msroof' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_sgl_Banwd_Msroof.bndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsbndNull() As Boolean
            Return Me.IsNull(Me.tableTab_sgl_Banwd_Msroof.bndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetbndNull()
            Me(Me.tableTab_sgl_Banwd_Msroof.bndColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Tab_sgl_MsroofRow
        Inherits Global.System.Data.DataRow
        
        Private tableTab_sgl_Msroof As Tab_sgl_MsroofDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTab_sgl_Msroof = CType(Me.Table,Tab_sgl_MsroofDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Msroof_id() As Integer
            Get
                Return CType(Me(Me.tableTab_sgl_Msroof.Msroof_idColumn),Integer)
            End Get
            Set
                Me(Me.tableTab_sgl_Msroof.Msroof_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Many() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTab_sgl_Msroof.ManyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Many' in table 'Tab_sgl_Msroof' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_sgl_Msroof.ManyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fatoorh_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_sgl_Msroof.fatoorh_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fatoorh_id' in table 'Tab_sgl_Msroof' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_sgl_Msroof.fatoorh_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fatoorh_date() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_sgl_Msroof.fatoorh_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fatoorh_date' in table 'Tab_sgl_Msroof' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_sgl_Msroof.fatoorh_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property jehatSaf() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_sgl_Msroof.jehatSafColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jehatSaf' in table 'Tab_sgl_Msroof' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_sgl_Msroof.jehatSafColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Band_Sarf() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_sgl_Msroof.Band_SarfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Band_Sarf' in table 'Tab_sgl_Msroof' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_sgl_Msroof.Band_SarfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property comnet() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_sgl_Msroof.comnetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comnet' in table 'Tab_sgl_Msroof' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_sgl_Msroof.comnetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsManyNull() As Boolean
            Return Me.IsNull(Me.tableTab_sgl_Msroof.ManyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetManyNull()
            Me(Me.tableTab_sgl_Msroof.ManyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isfatoorh_idNull() As Boolean
            Return Me.IsNull(Me.tableTab_sgl_Msroof.fatoorh_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setfatoorh_idNull()
            Me(Me.tableTab_sgl_Msroof.fatoorh_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isfatoorh_dateNull() As Boolean
            Return Me.IsNull(Me.tableTab_sgl_Msroof.fatoorh_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setfatoorh_dateNull()
            Me(Me.tableTab_sgl_Msroof.fatoorh_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsjehatSafNull() As Boolean
            Return Me.IsNull(Me.tableTab_sgl_Msroof.jehatSafColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetjehatSafNull()
            Me(Me.tableTab_sgl_Msroof.jehatSafColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBand_SarfNull() As Boolean
            Return Me.IsNull(Me.tableTab_sgl_Msroof.Band_SarfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBand_SarfNull()
            Me(Me.tableTab_sgl_Msroof.Band_SarfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscomnetNull() As Boolean
            Return Me.IsNull(Me.tableTab_sgl_Msroof.comnetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcomnetNull()
            Me(Me.tableTab_sgl_Msroof.comnetColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Tab_sgl_ohadRow
        Inherits Global.System.Data.DataRow
        
        Private tableTab_sgl_ohad As Tab_sgl_ohadDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTab_sgl_ohad = CType(Me.Table,Tab_sgl_ohadDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ohad_id() As Integer
            Get
                Return CType(Me(Me.tableTab_sgl_ohad.ohad_idColumn),Integer)
            End Get
            Set
                Me(Me.tableTab_sgl_ohad.ohad_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property alsnf() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_sgl_ohad.alsnfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'alsnf' in table 'Tab_sgl_ohad' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_sgl_ohad.alsnfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property aadd() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTab_sgl_ohad.aaddColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'aadd' in table 'Tab_sgl_ohad' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_sgl_ohad.aaddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property saleh() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTab_sgl_ohad.salehColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saleh' in table 'Tab_sgl_ohad' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_sgl_ohad.salehColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property No_saleh() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTab_sgl_ohad.No_salehColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'No_saleh' in table 'Tab_sgl_ohad' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_sgl_ohad.No_salehColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Need_saleh() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTab_sgl_ohad.Need_salehColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Need_saleh' in table 'Tab_sgl_ohad' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_sgl_ohad.Need_salehColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property comunt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_sgl_ohad.comuntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comunt' in table 'Tab_sgl_ohad' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_sgl_ohad.comuntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsalsnfNull() As Boolean
            Return Me.IsNull(Me.tableTab_sgl_ohad.alsnfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetalsnfNull()
            Me(Me.tableTab_sgl_ohad.alsnfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsaaddNull() As Boolean
            Return Me.IsNull(Me.tableTab_sgl_ohad.aaddColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetaaddNull()
            Me(Me.tableTab_sgl_ohad.aaddColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssalehNull() As Boolean
            Return Me.IsNull(Me.tableTab_sgl_ohad.salehColumn)
        End Function
        
    End Class
    
End Class
