Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Tab_TGREERRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsImge2_TgreerNull() As Boolean
            Return Me.IsNull(Me.tableTab_TGREER.Imge2_TgreerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetImge2_TgreerNull()
            Me(Me.tableTab_TGREER.Imge2_TgreerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsImge3_TgreerNull() As Boolean
            Return Me.IsNull(Me.tableTab_TGREER.Imge3_TgreerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetImge3_TgreerNull()
            Me(Me.tableTab_TGREER.Imge3_TgreerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsImge4_TgreerNull() As Boolean
            Return Me.IsNull(Me.tableTab_TGREER.Imge4_TgreerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetImge4_TgreerNull()
            Me(Me.tableTab_TGREER.Imge4_TgreerColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Tab_TS_alPLAYRow
        Inherits Global.System.Data.DataRow
        
        Private tableTab_TS_alPLAY As Tab_TS_alPLAYDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTab_TS_alPLAY = CType(Me.Table,Tab_TS_alPLAYDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property المعرف() As Integer
            Get
                Return CType(Me(Me.tableTab_TS_alPLAY.المعرفColumn),Integer)
            End Get
            Set
                Me(Me.tableTab_TS_alPLAY.المعرفColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property اسم_الوحدة() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_TS_alPLAY.اسم_الوحدةColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'اسم_الوحدة' in table 'Tab_TS_alPLAY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_TS_alPLAY.اسم_الوحدةColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property رقم_الفلتر() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_TS_alPLAY.رقم_الفلترColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'رقم_الفلتر' in table 'Tab_TS_alPLAY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_TS_alPLAY.رقم_الفلترColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isاسم_الوحدةNull() As Boolean
            Return Me.IsNull(Me.tableTab_TS_alPLAY.اسم_الوحدةColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setاسم_الوحدةNull()
            Me(Me.tableTab_TS_alPLAY.اسم_الوحدةColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isرقم_الفلترNull() As Boolean
            Return Me.IsNull(Me.tableTab_TS_alPLAY.رقم_الفلترColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setرقم_الفلترNull()
            Me(Me.tableTab_TS_alPLAY.رقم_الفلترColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Tab_TS_montkbRow
        Inherits Global.System.Data.DataRow
        
        Private tableTab_TS_montkb As Tab_TS_montkbDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTab_TS_montkb = CType(Me.Table,Tab_TS_montkbDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID_M() As Integer
            Get
                Return CType(Me(Me.tableTab_TS_montkb.ID_MColumn),Integer)
            End Get
            Set
                Me(Me.tableTab_TS_montkb.ID_MColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property name_MOntkb_Gmah() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_TS_montkb.name_MOntkb_GmahColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name_MOntkb_Gmah' in table 'Tab_TS_montkb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_TS_montkb.name_MOntkb_GmahColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NOA() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_TS_montkb.NOAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOA' in table 'Tab_TS_montkb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_TS_montkb.NOAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property shAr_MONTKB() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_TS_montkb.shAr_MONTKBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'shAr_MONTKB' in table 'Tab_TS_montkb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_TS_montkb.shAr_MONTKBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isname_MOntkb_GmahNull() As Boolean
            Return Me.IsNull(Me.tableTab_TS_montkb.name_MOntkb_GmahColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setname_MOntkb_GmahNull()
            Me(Me.tableTab_TS_montkb.name_MOntkb_GmahColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNOANull() As Boolean
            Return Me.IsNull(Me.tableTab_TS_montkb.NOAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNOANull()
            Me(Me.tableTab_TS_montkb.NOAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsshAr_MONTKBNull() As Boolean
            Return Me.IsNull(Me.tableTab_TS_montkb.shAr_MONTKBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetshAr_MONTKBNull()
            Me(Me.tableTab_TS_montkb.shAr_MONTKBColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Tb_groupTeamsRow
        Inherits Global.System.Data.DataRow
        
        Private tableTb_groupTeams As Tb_groupTeamsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTb_groupTeams = CType(Me.Table,Tb_groupTeamsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property المعرف() As Integer
            Get
                Return CType(Me(Me.tableTb_groupTeams.المعرفColumn),Integer)
            End Get
            Set
                Me(Me.tableTb_groupTeams.المعرفColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property المجموعة() As String
            Get
                Try 
                    Return CType(Me(Me.tableTb_groupTeams.المجموعةColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'المجموعة' in table 'Tb_groupTeams' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTb_groupTeams.المجموعةColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsالمجموعةNull() As Boolean
            Return Me.IsNull(Me.tableTb_groupTeams.المجموعةColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetالمجموعةNull()
            Me(Me.tableTb_groupTeams.المجموعةColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Teams_NshaTRow
        Inherits Global.System.Data.DataRow
        
        Private tableTeams_NshaT As Teams_NshaTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTeams_NshaT = CType(Me.Table,Teams_NshaTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_teams_nshat() As Integer
            Get
                Return CType(Me(Me.tableTeams_NshaT.id_teams_nshatColumn),Integer)
            End Get
            Set
                Me(Me.tableTeams_NshaT.id_teams_nshatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id_student() As String
            Get
                Try 
                    Return CType(Me(Me.tableTeams_NshaT.id_studentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_student' in table 'Teams_NshaT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTeams_NshaT.id_studentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Name_student() As String
            Get
                Try 
                    Return CType(Me(Me.tableTeams_NshaT.Name_studentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name_student' in table 'Teams_NshaT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTeams_NshaT.Name_studentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Date_stud() As String
            Get
                Try 
                    Return CType(Me(Me.tableTeams_NshaT.Date_studColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date_stud' in table 'Teams_NshaT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTeams_NshaT.Date_studColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaF() As String
            Get
                Try 
                    Return CType(Me(Me.tableTeams_NshaT.SaFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaF' in table 'Teams_NshaT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTeams_NshaT.SaFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Fsl() As String
            Get
                Try 
                    Return CType(Me(Me.tableTeams_NshaT.FslColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fsl' in table 'Teams_NshaT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTeams_NshaT.FslColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Pohen() As String
            Get
                Try 
                    Return CType(Me(Me.tableTeams_NshaT.PohenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pohen' in table 'Teams_NshaT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTeams_NshaT.PohenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Al_Labah() As String
            Get
                Try 
                    Return CType(Me(Me.tableTeams_NshaT.Al_LabahColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Al_Labah' in table 'Teams_NshaT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTeams_NshaT.Al_LabahColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property al_Maharh() As String
            Get
                Try 
                    Return CType(Me(Me.tableTeams_NshaT.al_MaharhColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'al_Maharh' in table 'Teams_NshaT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTeams_NshaT.al_MaharhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MrKz() As String
            Get
                Try 
                    Return CType(Me(Me.tableTeams_NshaT.MrKzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MrKz' in table 'Teams_NshaT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTeams_NshaT.MrKzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property comunt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTeams_NshaT.comuntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comunt' in table 'Teams_NshaT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTeams_NshaT.comuntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isid_studentNull() As Boolean
            Return Me.IsNull(Me.tableTeams_NshaT.id_studentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setid_studentNull()
            Me(Me.tableTeams_NshaT.id_studentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsName_studentNull() As Boolean
            Return Me.IsNull(Me.tableTeams_NshaT.Name_studentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetName_studentNull()
            Me(Me.tableTeams_NshaT.Name_studentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDate_studNull() As Boolean
            Return Me.IsNull(Me.tableTeams_NshaT.Date_studColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDate_studNull()
            Me(Me.tableTeams_NshaT.Date_studColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSaFNull() As Boolean
            Return Me.IsNull(Me.tableTeams_NshaT.SaFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSaFNull()
            Me(Me.tableTeams_NshaT.SaFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFslNull() As Boolean
            Return Me.IsNull(Me.tableTeams_NshaT.FslColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFslNull()
            Me(Me.tableTeams_NshaT.FslColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPohenNull() As Boolean
            Return Me.IsNull(Me.tableTeams_NshaT.PohenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPohenNull()
            Me(Me.tableTeams_NshaT.PohenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAl_LabahNull() As Boolean
            Return Me.IsNull(Me.tableTeams_NshaT.Al_LabahColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAl_LabahNull()
            Me(Me.tableTeams_NshaT.Al_LabahColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isal_MaharhNull() As Boolean
            Return Me.IsNull(Me.tableTeams_NshaT.al_MaharhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setal_MaharhNull()
            Me(Me.tableTeams_NshaT.al_MaharhColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMrKzNull() As Boolean
            Return Me.IsNull(Me.tableTeams_NshaT.MrKzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMrKzNull()
            Me(Me.tableTeams_NshaT.MrKzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscomuntNull() As Boolean
            Return Me.IsNull(Me.tableTeams_NshaT.comuntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcomuntNull()
            Me(Me.tableTeams_NshaT.comuntColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Tab_GMAH_MHamRow
        Inherits Global.System.Data.DataRow
        
        Private tableTab_GMAH_MHam As Tab_GMAH_MHamDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTab_GMAH_MHam = CType(Me.Table,Tab_GMAH_MHamDataTable)
        End Sub
        
    End Class
    
End Class
