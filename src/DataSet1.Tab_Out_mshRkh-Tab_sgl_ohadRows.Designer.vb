Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Tab_Out_mshRkhRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property add_mshrk_day() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTab_Out_mshRkh.add_mshrk_dayColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'add_mshrk_day' in table 'Tab_Out_mshRkh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Out_mshRkh.add_mshrk_dayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property comunt_prog() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Out_mshRkh.comunt_progColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comunt_prog' in table 'Tab_Out_mshRkh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Out_mshRkh.comunt_progColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Imge_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Out_mshRkh.Imge_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imge_1' in table 'Tab_Out_mshRkh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Out_mshRkh.Imge_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Imge_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Out_mshRkh.Imge_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imge_2' in table 'Tab_Out_mshRkh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Out_mshRkh.Imge_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Imge_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Out_mshRkh.Imge_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imge_3' in table 'Tab_Out_mshRkh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Out_mshRkh.Imge_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Imge_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Out_mshRkh.Imge_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imge_4' in table 'Tab_Out_mshRkh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Out_mshRkh.Imge_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsprogNull() As Boolean
            Return Me.IsNull(Me.tableTab_Out_mshRkh.progColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetprogNull()
            Me(Me.tableTab_Out_mshRkh.progColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLoc_progNull() As Boolean
            Return Me.IsNull(Me.tableTab_Out_mshRkh.Loc_progColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLoc_progNull()
            Me(Me.tableTab_Out_mshRkh.Loc_progColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDate_progNull() As Boolean
            Return Me.IsNull(Me.tableTab_Out_mshRkh.Date_progColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDate_progNull()
            Me(Me.tableTab_Out_mshRkh.Date_progColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNtijahNull() As Boolean
            Return Me.IsNull(Me.tableTab_Out_mshRkh.NtijahColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNtijahNull()
            Me(Me.tableTab_Out_mshRkh.NtijahColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isadd_mshrkNull() As Boolean
            Return Me.IsNull(Me.tableTab_Out_mshRkh.add_mshrkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setadd_mshrkNull()
            Me(Me.tableTab_Out_mshRkh.add_mshrkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isadd_mshrk_dayNull() As Boolean
            Return Me.IsNull(Me.tableTab_Out_mshRkh.add_mshrk_dayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setadd_mshrk_dayNull()
            Me(Me.tableTab_Out_mshRkh.add_mshrk_dayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscomunt_progNull() As Boolean
            Return Me.IsNull(Me.tableTab_Out_mshRkh.comunt_progColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcomunt_progNull()
            Me(Me.tableTab_Out_mshRkh.comunt_progColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsImge_1Null() As Boolean
            Return Me.IsNull(Me.tableTab_Out_mshRkh.Imge_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetImge_1Null()
            Me(Me.tableTab_Out_mshRkh.Imge_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsImge_2Null() As Boolean
            Return Me.IsNull(Me.tableTab_Out_mshRkh.Imge_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetImge_2Null()
            Me(Me.tableTab_Out_mshRkh.Imge_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsImge_3Null() As Boolean
            Return Me.IsNull(Me.tableTab_Out_mshRkh.Imge_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetImge_3Null()
            Me(Me.tableTab_Out_mshRkh.Imge_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsImge_4Null() As Boolean
            Return Me.IsNull(Me.tableTab_Out_mshRkh.Imge_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetImge_4Null()
            Me(Me.tableTab_Out_mshRkh.Imge_4Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Tab_PLAY_NumberRow
        Inherits Global.System.Data.DataRow
        
        Private tableTab_PLAY_Number As Tab_PLAY_NumberDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTab_PLAY_Number = CType(Me.Table,Tab_PLAY_NumberDataTable)
        End Sub
        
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
        
    End Class
    
End Class
