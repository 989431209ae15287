Partial Public Class ElnetraDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Tab_EKTBARRow
        Inherits Global.System.Data.DataRow
        
        Private tableTab_EKTBAR As Tab_EKTBARDataTable
        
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
        Public Property Countrol_my() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTab_GMAH.Countrol_myColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Countrol_my' in table 'Tab_GMAH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_GMAH.Countrol_myColumn) = value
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
        Public Function IsCountrol_myNull() As Boolean
            Return Me.IsNull(Me.tableTab_GMAH.Countrol_myColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCountrol_myNull()
            Me(Me.tableTab_GMAH.Countrol_myColumn) = Global.System.Convert.DBNull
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
    Public Class Tab_GMAH_MHamRow
        Inherits Global.System.Data.DataRow
        
        Private tableTab_GMAH_MHam As Tab_GMAH_MHamDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTab_GMAH_MHam = CType(Me.Table,Tab_GMAH_MHamDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID_table() As Integer
            Get
                Return CType(Me(Me.tableTab_GMAH_MHam.ID_tableColumn),Integer)
            End Get
            Set
                Me(Me.tableTab_GMAH_MHam.ID_tableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Name_gmah() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_GMAH_MHam.Name_gmahColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name_gmah' in table 'Tab_GMAH_MHam' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_GMAH_MHam.Name_gmahColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Mohmah() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_GMAH_MHam.MohmahColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mohmah' in table 'Tab_GMAH_MHam' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_GMAH_MHam.MohmahColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Tab_GMAHRow() As Tab_GMAHRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("{A7F40FAA-EE6C-40B9-B830-714A57E82B17}")),Tab_GMAHRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("{A7F40FAA-EE6C-40B9-B830-714A57E82B17}"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsName_gmahNull() As Boolean
            Return Me.IsNull(Me.tableTab_GMAH_MHam.Name_gmahColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetName_gmahNull()
            Me(Me.tableTab_GMAH_MHam.Name_gmahColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMohmahNull() As Boolean
            Return Me.IsNull(Me.tableTab_GMAH_MHam.MohmahColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMohmahNull()
            Me(Me.tableTab_GMAH_MHam.MohmahColumn) = Global.System.Convert.DBNull
        End Sub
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
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Tab_Halat_MrdiRow
        Inherits Global.System.Data.DataRow
        
        Private tableTab_Halat_Mrdi As Tab_Halat_MrdiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTab_Halat_Mrdi = CType(Me.Table,Tab_Halat_MrdiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Halah_id() As Integer
            Get
                Return CType(Me(Me.tableTab_Halat_Mrdi.Halah_idColumn),Integer)
            End Get
            Set
                Me(Me.tableTab_Halat_Mrdi.Halah_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Nm_student() As String
            Get
                Return CType(Me(Me.tableTab_Halat_Mrdi.Nm_studentColumn),String)
            End Get
            Set
                Me(Me.tableTab_Halat_Mrdi.Nm_studentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SAF() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Halat_Mrdi.SAFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SAF' in table 'Tab_Halat_Mrdi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Halat_Mrdi.SAFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FSL() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Halat_Mrdi.FSLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FSL' in table 'Tab_Halat_Mrdi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Halat_Mrdi.FSLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Phon_hom() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Halat_Mrdi.Phon_homColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phon_hom' in table 'Tab_Halat_Mrdi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Halat_Mrdi.Phon_homColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Phon_job() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Halat_Mrdi.Phon_jobColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phon_job' in table 'Tab_Halat_Mrdi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Halat_Mrdi.Phon_jobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Phon_jwal() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Halat_Mrdi.Phon_jwalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phon_jwal' in table 'Tab_Halat_Mrdi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Halat_Mrdi.Phon_jwalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Wsf_Hala() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Halat_Mrdi.Wsf_HalaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Wsf_Hala' in table 'Tab_Halat_Mrdi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Halat_Mrdi.Wsf_HalaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ejra() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Halat_Mrdi.EjraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ejra' in table 'Tab_Halat_Mrdi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Halat_Mrdi.EjraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Twsyat() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Halat_Mrdi.TwsyatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Twsyat' in table 'Tab_Halat_Mrdi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Halat_Mrdi.TwsyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSAFNull() As Boolean
            Return Me.IsNull(Me.tableTab_Halat_Mrdi.SAFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSAFNull()
            Me(Me.tableTab_Halat_Mrdi.SAFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFSLNull() As Boolean
            Return Me.IsNull(Me.tableTab_Halat_Mrdi.FSLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFSLNull()
            Me(Me.tableTab_Halat_Mrdi.FSLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPhon_homNull() As Boolean
            Return Me.IsNull(Me.tableTab_Halat_Mrdi.Phon_homColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPhon_homNull()
            Me(Me.tableTab_Halat_Mrdi.Phon_homColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPhon_jobNull() As Boolean
            Return Me.IsNull(Me.tableTab_Halat_Mrdi.Phon_jobColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPhon_jobNull()
            Me(Me.tableTab_Halat_Mrdi.Phon_jobColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPhon_jwalNull() As Boolean
            Return Me.IsNull(Me.tableTab_Halat_Mrdi.Phon_jwalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPhon_jwalNull()
            Me(Me.tableTab_Halat_Mrdi.Phon_jwalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWsf_HalaNull() As Boolean
            Return Me.IsNull(Me.tableTab_Halat_Mrdi.Wsf_HalaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWsf_HalaNull()
            Me(Me.tableTab_Halat_Mrdi.Wsf_HalaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEjraNull() As Boolean
            Return Me.IsNull(Me.tableTab_Halat_Mrdi.EjraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEjraNull()
            Me(Me.tableTab_Halat_Mrdi.EjraColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
