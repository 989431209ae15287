Option Strict Off
Option Explicit On

Partial Public Class THDDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class THDEERRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Tndeem_th() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHDEER.Tndeem_thColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tndeem_th' in table 'THDEER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHDEER.Tndeem_thColumn) = CType(value,String)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Tools_th() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHDEER.Tools_thColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tools_th' in table 'THDEER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHDEER.Tools_thColumn) = CType(value,String)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ehmaa_th() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHDEER.Ehmaa_thColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ehmaa_th' in table 'THDEER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHDEER.Ehmaa_thColumn) = CType(value,String)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Esloob_th() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHDEER.Esloob_thColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Esloob_th' in table 'THDEER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHDEER.Esloob_thColumn) = CType(value,String)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mLhdh() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHDEER.mLhdhColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mLhdh' in table 'THDEER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHDEER.mLhdhColumn) = CType(value,String)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Strps_fni() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHDEER.Strps_fniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Strps_fni' in table 'THDEER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHDEER.Strps_fniColumn) = CType(value,String)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Img_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHDEER.Img_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Img_1' in table 'THDEER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHDEER.Img_1Column) = CType(value,String)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Img_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHDEER.Img_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Img_2' in table 'THDEER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHDEER.Img_2Column) = CType(value,String)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Tgwim() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHDEER.TgwimColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tgwim' in table 'THDEER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHDEER.TgwimColumn) = CType(value,String)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mhamHom() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHDEER.mhamHomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mhamHom' in table 'THDEER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHDEER.mhamHomColumn) = CType(value,String)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFslDraseeNull() As Boolean
            Return Me.IsNull(Me.tableTHDEER.FslDraseeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFslDraseeNull()
            Me(Me.tableTHDEER.FslDraseeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSAFNull() As Boolean
            Return Me.IsNull(Me.tableTHDEER.SAFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSAFNull()
            Me(Me.tableTHDEER.SAFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWhdahNull() As Boolean
            Return Me.IsNull(Me.tableTHDEER.WhdahColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWhdahNull()
            Me(Me.tableTHDEER.WhdahColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMharahNull() As Boolean
            Return Me.IsNull(Me.tableTHDEER.MharahColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMharahNull()
            Me(Me.tableTHDEER.MharahColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHdf_mhNull() As Boolean
            Return Me.IsNull(Me.tableTHDEER.Hdf_mhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHdf_mhNull()
            Me(Me.tableTHDEER.Hdf_mhColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHdf_bdNull() As Boolean
            Return Me.IsNull(Me.tableTHDEER.Hdf_bdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHdf_bdNull()
            Me(Me.tableTHDEER.Hdf_bdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHdf_marfNull() As Boolean
            Return Me.IsNull(Me.tableTHDEER.Hdf_marfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHdf_marfNull()
            Me(Me.tableTHDEER.Hdf_marfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLLoc_ThNull() As Boolean
            Return Me.IsNull(Me.tableTHDEER.LLoc_ThColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLLoc_ThNull()
            Me(Me.tableTHDEER.LLoc_ThColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTndeem_thNull() As Boolean
            Return Me.IsNull(Me.tableTHDEER.Tndeem_thColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTndeem_thNull()
            Me(Me.tableTHDEER.Tndeem_thColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTools_thNull() As Boolean
            Return Me.IsNull(Me.tableTHDEER.Tools_thColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTools_thNull()
            Me(Me.tableTHDEER.Tools_thColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEhmaa_thNull() As Boolean
            Return Me.IsNull(Me.tableTHDEER.Ehmaa_thColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEhmaa_thNull()
            Me(Me.tableTHDEER.Ehmaa_thColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEsloob_thNull() As Boolean
            Return Me.IsNull(Me.tableTHDEER.Esloob_thColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEsloob_thNull()
            Me(Me.tableTHDEER.Esloob_thColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmLhdhNull() As Boolean
            Return Me.IsNull(Me.tableTHDEER.mLhdhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmLhdhNull()
            Me(Me.tableTHDEER.mLhdhColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStrps_fniNull() As Boolean
            Return Me.IsNull(Me.tableTHDEER.Strps_fniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStrps_fniNull()
            Me(Me.tableTHDEER.Strps_fniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsImg_1Null() As Boolean
            Return Me.IsNull(Me.tableTHDEER.Img_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetImg_1Null()
            Me(Me.tableTHDEER.Img_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsImg_2Null() As Boolean
            Return Me.IsNull(Me.tableTHDEER.Img_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetImg_2Null()
            Me(Me.tableTHDEER.Img_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTgwimNull() As Boolean
            Return Me.IsNull(Me.tableTHDEER.TgwimColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTgwimNull()
            Me(Me.tableTHDEER.TgwimColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmhamHomNull() As Boolean
            Return Me.IsNull(Me.tableTHDEER.mhamHomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmhamHomNull()
            Me(Me.tableTHDEER.mhamHomColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class THDEER_mgrRow
        Inherits Global.System.Data.DataRow
        
        Private tableTHDEER_mgr As THDEER_mgrDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTHDEER_mgr = CType(Me.Table,THDEER_mgrDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TH_id() As Integer
            Get
                Return CType(Me(Me.tableTHDEER_mgr.TH_idColumn),Integer)
            End Get
            Set
                Me(Me.tableTHDEER_mgr.TH_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FslDrasee() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHDEER_mgr.FslDraseeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FslDrasee' in table 'THDEER_mgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHDEER_mgr.FslDraseeColumn) = CType(value,String)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MAdah() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHDEER_mgr.MAdahColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAdah' in table 'THDEER_mgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHDEER_mgr.MAdahColumn) = CType(value,String)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Whdah() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHDEER_mgr.WhdahColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Whdah' in table 'THDEER_mgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHDEER_mgr.WhdahColumn) = CType(value,String)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Mharah() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHDEER_mgr.MharahColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mharah' in table 'THDEER_mgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHDEER_mgr.MharahColumn) = CType(value,String)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Hdf_mh() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHDEER_mgr.Hdf_mhColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hdf_mh' in table 'THDEER_mgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHDEER_mgr.Hdf_mhColumn) = CType(value,String)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Hdf_bd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHDEER_mgr.Hdf_bdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hdf_bd' in table 'THDEER_mgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHDEER_mgr.Hdf_bdColumn) = CType(value,String)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Hdf_marf() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHDEER_mgr.Hdf_marfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hdf_marf' in table 'THDEER_mgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHDEER_mgr.Hdf_marfColumn) = CType(value,String)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LLoc_Th() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHDEER_mgr.LLoc_ThColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LLoc_Th' in table 'THDEER_mgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHDEER_mgr.LLoc_ThColumn) = CType(value,String)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Tndeem_th() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHDEER_mgr.Tndeem_thColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tndeem_th' in table 'THDEER_mgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHDEER_mgr.Tndeem_thColumn) = CType(value,String)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Tools_th() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHDEER_mgr.Tools_thColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tools_th' in table 'THDEER_mgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHDEER_mgr.Tools_thColumn) = CType(value,String)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ehmaa_th() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHDEER_mgr.Ehmaa_thColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ehmaa_th' in table 'THDEER_mgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHDEER_mgr.Ehmaa_thColumn) = CType(value,String)
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Esloob_th() As String
            Get
                Try 
                    Return CType(Me(Me.tableTHDEER_mgr.Esloob_thColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Esloob_th' in table 'THDEER_mgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTHDEER_mgr.Esloob_thColumn) = CType(value,String)
            End Set
        End Property
        
    End Class
    
End Class
