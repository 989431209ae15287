Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class B_studentRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property student_B() As String
            Get
                Try 
                    Return CType(Me(Me.tableB_student.student_BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'student_B' in table 'B_student' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableB_student.student_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isstudent_idNull() As Boolean
            Return Me.IsNull(Me.tableB_student.student_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setstudent_idNull()
            Me(Me.tableB_student.student_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isstudent_BNull() As Boolean
            Return Me.IsNull(Me.tableB_student.student_BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setstudent_BNull()
            Me(Me.tableB_student.student_BColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class SFOFRow
        Inherits Global.System.Data.DataRow
        
        Private tableSFOF As SFOFDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSFOF = CType(Me.Table,SFOFDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property المعرف() As Integer
            Get
                Return CType(Me(Me.tableSFOF.المعرفColumn),Integer)
            End Get
            Set
                Me(Me.tableSFOF.المعرفColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MrhLah() As String
            Get
                Try 
                    Return CType(Me(Me.tableSFOF.MrhLahColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MrhLah' in table 'SFOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFOF.MrhLahColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FsLDrase() As String
            Get
                Try 
                    Return CType(Me(Me.tableSFOF.FsLDraseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FsLDrase' in table 'SFOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFOF.FsLDraseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Saf() As String
            Get
                Try 
                    Return CType(Me(Me.tableSFOF.SafColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Saf' in table 'SFOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFOF.SafColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMrhLahNull() As Boolean
            Return Me.IsNull(Me.tableSFOF.MrhLahColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMrhLahNull()
            Me(Me.tableSFOF.MrhLahColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFsLDraseNull() As Boolean
            Return Me.IsNull(Me.tableSFOF.FsLDraseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFsLDraseNull()
            Me(Me.tableSFOF.FsLDraseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSafNull() As Boolean
            Return Me.IsNull(Me.tableSFOF.SafColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSafNull()
            Me(Me.tableSFOF.SafColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class st_sofoofRow
        Inherits Global.System.Data.DataRow
        
        Private tablest_sofoof As st_sofoofDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablest_sofoof = CType(Me.Table,st_sofoofDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property alsaf() As Short
            Get
                Try 
                    Return CType(Me(Me.tablest_sofoof.alsafColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'alsaf' in table 'st_sofoof' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablest_sofoof.alsafColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property safname() As String
            Get
                Try 
                    Return CType(Me(Me.tablest_sofoof.safnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'safname' in table 'st_sofoof' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablest_sofoof.safnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property marhl() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablest_sofoof.marhlColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'marhl' in table 'st_sofoof' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablest_sofoof.marhlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fsolcount() As Short
            Get
                Try 
                    Return CType(Me(Me.tablest_sofoof.fsolcountColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fsolcount' in table 'st_sofoof' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablest_sofoof.fsolcountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property satrdayh() As Short
            Get
                Try 
                    Return CType(Me(Me.tablest_sofoof.satrdayhColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'satrdayh' in table 'st_sofoof' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablest_sofoof.satrdayhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sundayh() As Short
            Get
                Try 
                    Return CType(Me(Me.tablest_sofoof.sundayhColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sundayh' in table 'st_sofoof' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablest_sofoof.sundayhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mondayh() As Short
            Get
                Try 
                    Return CType(Me(Me.tablest_sofoof.mondayhColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mondayh' in table 'st_sofoof' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablest_sofoof.mondayhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tusdayh() As Short
            Get
                Try 
                    Return CType(Me(Me.tablest_sofoof.tusdayhColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tusdayh' in table 'st_sofoof' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablest_sofoof.tusdayhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property wensdayh() As Short
            Get
                Try 
                    Return CType(Me(Me.tablest_sofoof.wensdayhColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wensdayh' in table 'st_sofoof' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablest_sofoof.wensdayhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property momtaz() As Single
            Get
                Try 
                    Return CType(Me(Me.tablest_sofoof.momtazColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'momtaz' in table 'st_sofoof' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablest_sofoof.momtazColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vgood() As Single
            Get
                Try 
                    Return CType(Me(Me.tablest_sofoof.vgoodColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vgood' in table 'st_sofoof' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablest_sofoof.vgoodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property good1() As Single
            Get
                Try 
                    Return CType(Me(Me.tablest_sofoof.good1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'good1' in table 'st_sofoof' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablest_sofoof.good1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property magbool() As Single
            Get
                Try 
                    Return CType(Me(Me.tablest_sofoof.magboolColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'magbool' in table 'st_sofoof' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablest_sofoof.magboolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ektebarsh1() As Short
            Get
                Try 
                    Return CType(Me(Me.tablest_sofoof.ektebarsh1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ektebarsh1' in table 'st_sofoof' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablest_sofoof.ektebarsh1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ektebarsh2() As Short
            Get
                Try 
                    Return CType(Me(Me.tablest_sofoof.ektebarsh2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ektebarsh2' in table 'st_sofoof' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablest_sofoof.ektebarsh2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mekmal() As Short
            Get
                Try 
                    Return CType(Me(Me.tablest_sofoof.mekmalColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mekmal' in table 'st_sofoof' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablest_sofoof.mekmalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mnajah() As Short
            Get
                Try 
                    Return CType(Me(Me.tablest_sofoof.mnajahColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mnajah' in table 'st_sofoof' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablest_sofoof.mnajahColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dmasmooh() As Short
            Get
                Try 
                    Return CType(Me(Me.tablest_sofoof.dmasmoohColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dmasmooh' in table 'st_sofoof' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablest_sofoof.dmasmoohColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property to_saf() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablest_sofoof.to_safColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'to_saf' in table 'st_sofoof' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablest_sofoof.to_safColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property JLOS_START() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablest_sofoof.JLOS_STARTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JLOS_START' in table 'st_sofoof' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablest_sofoof.JLOS_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MAD_COUNT1() As Short
            Get
                Try 
                    Return CType(Me(Me.tablest_sofoof.MAD_COUNT1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAD_COUNT1' in table 'st_sofoof' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablest_sofoof.MAD_COUNT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MAD_NESB() As Single
            Get
                Try 
                    Return CType(Me(Me.tablest_sofoof.MAD_NESBColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAD_NESB' in table 'st_sofoof' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablest_sofoof.MAD_NESBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property edit_NO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablest_sofoof.edit_NOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'edit_NO' in table 'st_sofoof' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablest_sofoof.edit_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TESTNOW() As Short
            Get
                Try 
                    Return CType(Me(Me.tablest_sofoof.TESTNOWColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TESTNOW' in table 'st_sofoof' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablest_sofoof.TESTNOWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property m_takhsos() As Short
            Get
                Try 
                    Return CType(Me(Me.tablest_sofoof.m_takhsosColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_takhsos' in table 'st_sofoof' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablest_sofoof.m_takhsosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property m_amaly() As Short
            Get
                Try 
                    Return CType(Me(Me.tablest_sofoof.m_amalyColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_amaly' in table 'st_sofoof' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablest_sofoof.m_amalyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property is_Profession() As Short
            Get
                Try 
                    Return CType(Me(Me.tablest_sofoof.is_ProfessionColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'is_Profession' in table 'st_sofoof' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablest_sofoof.is_ProfessionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsalsafNull() As Boolean
            Return Me.IsNull(Me.tablest_sofoof.alsafColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetalsafNull()
            Me(Me.tablest_sofoof.alsafColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssafnameNull() As Boolean
            Return Me.IsNull(Me.tablest_sofoof.safnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsafnameNull()
            Me(Me.tablest_sofoof.safnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmarhlNull() As Boolean
            Return Me.IsNull(Me.tablest_sofoof.marhlColumn)
        End Function
        
    End Class
    
End Class
