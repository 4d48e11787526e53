Partial Public Class CdI_TabelleDataSet
    Inherits Global.System.Data.DataSet
    
    Public Class Parametri_LineariRow
        Inherits Global.System.Data.DataRow
        
        Private tableParametri_Lineari As Parametri_LineariDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableParametri_Lineari = CType(Me.Table,Parametri_LineariDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pkey_indln() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableParametri_Lineari.pkey_indlnColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pkey_indln' in table 'Parametri_Lineari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametri_Lineari.pkey_indlnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pkey_parln() As Integer
            Get
                Return CType(Me(Me.tableParametri_Lineari.pkey_parlnColumn),Integer)
            End Get
            Set
                Me(Me.tableParametri_Lineari.pkey_parlnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tipo_parln() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametri_Lineari.tipo_parlnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipo_parln' in table 'Parametri_Lineari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametri_Lineari.tipo_parlnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_PARLN() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametri_Lineari.ID_PARLNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_PARLN' in table 'Parametri_Lineari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametri_Lineari.ID_PARLNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property valore() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametri_Lineari.valoreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valore' in table 'Parametri_Lineari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametri_Lineari.valoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property attend_mis() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametri_Lineari.attend_misColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'attend_mis' in table 'Parametri_Lineari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametri_Lineari.attend_misColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property note_par() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametri_Lineari.note_parColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'note_par' in table 'Parametri_Lineari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametri_Lineari.note_parColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property data_par() As Date
            Get
                Try 
                    Return CType(Me(Me.tableParametri_Lineari.data_parColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'data_par' in table 'Parametri_Lineari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametri_Lineari.data_parColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Indagini_LineariRow() As Indagini_LineariRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Indagini_LineariParametri_Lineari")),Indagini_LineariRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Indagini_LineariParametri_Lineari"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispkey_indlnNull() As Boolean
            Return Me.IsNull(Me.tableParametri_Lineari.pkey_indlnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpkey_indlnNull()
            Me(Me.tableParametri_Lineari.pkey_indlnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Istipo_parlnNull() As Boolean
            Return Me.IsNull(Me.tableParametri_Lineari.tipo_parlnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Settipo_parlnNull()
            Me(Me.tableParametri_Lineari.tipo_parlnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsID_PARLNNull() As Boolean
            Return Me.IsNull(Me.tableParametri_Lineari.ID_PARLNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetID_PARLNNull()
            Me(Me.tableParametri_Lineari.ID_PARLNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsvaloreNull() As Boolean
            Return Me.IsNull(Me.tableParametri_Lineari.valoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetvaloreNull()
            Me(Me.tableParametri_Lineari.valoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isattend_misNull() As Boolean
            Return Me.IsNull(Me.tableParametri_Lineari.attend_misColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setattend_misNull()
            Me(Me.tableParametri_Lineari.attend_misColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isnote_parNull() As Boolean
            Return Me.IsNull(Me.tableParametri_Lineari.note_parColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setnote_parNull()
            Me(Me.tableParametri_Lineari.note_parColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdata_parNull() As Boolean
            Return Me.IsNull(Me.tableParametri_Lineari.data_parColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdata_parNull()
            Me(Me.tableParametri_Lineari.data_parColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Parametri_PuntualiRow
        Inherits Global.System.Data.DataRow
        
        Private tableParametri_Puntuali As Parametri_PuntualiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableParametri_Puntuali = CType(Me.Table,Parametri_PuntualiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pkey_indpu() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableParametri_Puntuali.pkey_indpuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pkey_indpu' in table 'Parametri_Puntuali' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametri_Puntuali.pkey_indpuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pkey_parpu() As Integer
            Get
                Return CType(Me(Me.tableParametri_Puntuali.pkey_parpuColumn),Integer)
            End Get
            Set
                Me(Me.tableParametri_Puntuali.pkey_parpuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tipo_parpu() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametri_Puntuali.tipo_parpuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipo_parpu' in table 'Parametri_Puntuali' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametri_Puntuali.tipo_parpuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_PARPU() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametri_Puntuali.ID_PARPUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_PARPU' in table 'Parametri_Puntuali' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametri_Puntuali.ID_PARPUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property prof_top() As Single
            Get
                Try 
                    Return CType(Me(Me.tableParametri_Puntuali.prof_topColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prof_top' in table 'Parametri_Puntuali' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametri_Puntuali.prof_topColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property prof_bot() As Single
            Get
                Try 
                    Return CType(Me(Me.tableParametri_Puntuali.prof_botColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prof_bot' in table 'Parametri_Puntuali' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametri_Puntuali.prof_botColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property spessore() As Single
            Get
                Try 
                    Return CType(Me(Me.tableParametri_Puntuali.spessoreColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'spessore' in table 'Parametri_Puntuali' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametri_Puntuali.spessoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property quota_slm_top() As Single
            Get
                Try 
                    Return CType(Me(Me.tableParametri_Puntuali.quota_slm_topColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'quota_slm_top' in table 'Parametri_Puntuali' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametri_Puntuali.quota_slm_topColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property quota_slm_bot() As Single
            Get
                Try 
                    Return CType(Me(Me.tableParametri_Puntuali.quota_slm_botColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'quota_slm_bot' in table 'Parametri_Puntuali' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametri_Puntuali.quota_slm_botColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property valore() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametri_Puntuali.valoreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valore' in table 'Parametri_Puntuali' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametri_Puntuali.valoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property attend_mis() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametri_Puntuali.attend_misColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'attend_mis' in table 'Parametri_Puntuali' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametri_Puntuali.attend_misColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tab_curve() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametri_Puntuali.tab_curveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tab_curve' in table 'Parametri_Puntuali' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametri_Puntuali.tab_curveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property note_par() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametri_Puntuali.note_parColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'note_par' in table 'Parametri_Puntuali' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametri_Puntuali.note_parColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property data_par() As Date
            Get
                Try 
                    Return CType(Me(Me.tableParametri_Puntuali.data_parColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'data_par' in table 'Parametri_Puntuali' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametri_Puntuali.data_parColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Indagini_PuntualiRow() As Indagini_PuntualiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Indagini_PuntualiParametri_Puntuali")),Indagini_PuntualiRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Indagini_PuntualiParametri_Puntuali"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispkey_indpuNull() As Boolean
            Return Me.IsNull(Me.tableParametri_Puntuali.pkey_indpuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpkey_indpuNull()
            Me(Me.tableParametri_Puntuali.pkey_indpuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Istipo_parpuNull() As Boolean
            Return Me.IsNull(Me.tableParametri_Puntuali.tipo_parpuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Settipo_parpuNull()
            Me(Me.tableParametri_Puntuali.tipo_parpuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsID_PARPUNull() As Boolean
            Return Me.IsNull(Me.tableParametri_Puntuali.ID_PARPUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetID_PARPUNull()
            Me(Me.tableParametri_Puntuali.ID_PARPUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isprof_topNull() As Boolean
            Return Me.IsNull(Me.tableParametri_Puntuali.prof_topColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setprof_topNull()
            Me(Me.tableParametri_Puntuali.prof_topColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isprof_botNull() As Boolean
            Return Me.IsNull(Me.tableParametri_Puntuali.prof_botColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setprof_botNull()
            Me(Me.tableParametri_Puntuali.prof_botColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsspessoreNull() As Boolean
            Return Me.IsNull(Me.tableParametri_Puntuali.spessoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetspessoreNull()
            Me(Me.tableParametri_Puntuali.spessoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isquota_slm_topNull() As Boolean
            Return Me.IsNull(Me.tableParametri_Puntuali.quota_slm_topColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setquota_slm_topNull()
            Me(Me.tableParametri_Puntuali.quota_slm_topColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isquota_slm_botNull() As Boolean
            Return Me.IsNull(Me.tableParametri_Puntuali.quota_slm_botColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setquota_slm_botNull()
            Me(Me.tableParametri_Puntuali.quota_slm_botColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsvaloreNull() As Boolean
            Return Me.IsNull(Me.tableParametri_Puntuali.valoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetvaloreNull()
            Me(Me.tableParametri_Puntuali.valoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isattend_misNull() As Boolean
            Return Me.IsNull(Me.tableParametri_Puntuali.attend_misColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setattend_misNull()
            Me(Me.tableParametri_Puntuali.attend_misColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Istab_curveNull() As Boolean
            Return Me.IsNull(Me.tableParametri_Puntuali.tab_curveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Settab_curveNull()
            Me(Me.tableParametri_Puntuali.tab_curveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isnote_parNull() As Boolean
            Return Me.IsNull(Me.tableParametri_Puntuali.note_parColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setnote_parNull()
            Me(Me.tableParametri_Puntuali.note_parColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdata_parNull() As Boolean
            Return Me.IsNull(Me.tableParametri_Puntuali.data_parColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdata_parNull()
            Me(Me.tableParametri_Puntuali.data_parColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetCurveRows() As CurveRow()
            If (Me.Table.ChildRelations("Parametri_PuntualiCurve") Is Nothing) Then
                Return New CurveRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Parametri_PuntualiCurve")),CurveRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Sito_LineareRow
        Inherits Global.System.Data.DataRow
        
        Private tableSito_Lineare As Sito_LineareDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSito_Lineare = CType(Me.Table,Sito_LineareDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pkey_sln() As Integer
            Get
                Return CType(Me(Me.tableSito_Lineare.pkey_slnColumn),Integer)
            End Get
            Set
                Me(Me.tableSito_Lineare.pkey_slnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ubicazione_prov() As String
            Get
                Try 
                    Return CType(Me(Me.tableSito_Lineare.ubicazione_provColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ubicazione_prov' in table 'Sito_Lineare' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSito_Lineare.ubicazione_provColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ubicazione_com() As String
            Get
                Try 
                    Return CType(Me(Me.tableSito_Lineare.ubicazione_comColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ubicazione_com' in table 'Sito_Lineare' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSito_Lineare.ubicazione_comColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_SLN() As String
            Get
                Try 
                    Return CType(Me(Me.tableSito_Lineare.ID_SLNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_SLN' in table 'Sito_Lineare' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSito_Lineare.ID_SLNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Acoord_X() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSito_Lineare.Acoord_XColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acoord_X' in table 'Sito_Lineare' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSito_Lineare.Acoord_XColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Acoord_Y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSito_Lineare.Acoord_YColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acoord_Y' in table 'Sito_Lineare' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSito_Lineare.Acoord_YColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bcoord_X() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSito_Lineare.Bcoord_XColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bcoord_X' in table 'Sito_Lineare' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSito_Lineare.Bcoord_XColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bcoord_Y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSito_Lineare.Bcoord_YColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bcoord_Y' in table 'Sito_Lineare' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSito_Lineare.Bcoord_YColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mod_identcoord() As String
            Get
                Try 
                    Return CType(Me(Me.tableSito_Lineare.mod_identcoordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mod_identcoord' in table 'Sito_Lineare' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSito_Lineare.mod_identcoordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ANA_ComuniRow() As ANA_ComuniRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ANA_ComuniSito_Lineare")),ANA_ComuniRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ANA_ComuniSito_Lineare"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isubicazione_provNull() As Boolean
            Return Me.IsNull(Me.tableSito_Lineare.ubicazione_provColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setubicazione_provNull()
            Me(Me.tableSito_Lineare.ubicazione_provColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isubicazione_comNull() As Boolean
            Return Me.IsNull(Me.tableSito_Lineare.ubicazione_comColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setubicazione_comNull()
            Me(Me.tableSito_Lineare.ubicazione_comColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsID_SLNNull() As Boolean
            Return Me.IsNull(Me.tableSito_Lineare.ID_SLNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetID_SLNNull()
            Me(Me.tableSito_Lineare.ID_SLNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAcoord_XNull() As Boolean
            Return Me.IsNull(Me.tableSito_Lineare.Acoord_XColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAcoord_XNull()
            Me(Me.tableSito_Lineare.Acoord_XColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAcoord_YNull() As Boolean
            Return Me.IsNull(Me.tableSito_Lineare.Acoord_YColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAcoord_YNull()
            Me(Me.tableSito_Lineare.Acoord_YColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBcoord_XNull() As Boolean
            Return Me.IsNull(Me.tableSito_Lineare.Bcoord_XColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBcoord_XNull()
            Me(Me.tableSito_Lineare.Bcoord_XColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBcoord_YNull() As Boolean
            Return Me.IsNull(Me.tableSito_Lineare.Bcoord_YColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBcoord_YNull()
            Me(Me.tableSito_Lineare.Bcoord_YColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismod_identcoordNull() As Boolean
            Return Me.IsNull(Me.tableSito_Lineare.mod_identcoordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmod_identcoordNull()
            Me(Me.tableSito_Lineare.mod_identcoordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetIndagini_LineariRows() As Indagini_LineariRow()
            If (Me.Table.ChildRelations("Sito_LineareIndagini_Lineari") Is Nothing) Then
                Return New Indagini_LineariRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Sito_LineareIndagini_Lineari")),Indagini_LineariRow())
            End If
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Sito_PuntualeRow
        Inherits Global.System.Data.DataRow
        
        Private tableSito_Puntuale As Sito_PuntualeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSito_Puntuale = CType(Me.Table,Sito_PuntualeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pkey_spu() As Integer
            Get
                Return CType(Me(Me.tableSito_Puntuale.pkey_spuColumn),Integer)
            End Get
            Set
                Me(Me.tableSito_Puntuale.pkey_spuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ubicazione_prov() As String
            Get
                Try 
                    Return CType(Me(Me.tableSito_Puntuale.ubicazione_provColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ubicazione_prov' in table 'Sito_Puntuale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSito_Puntuale.ubicazione_provColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ubicazione_com() As String
            Get
                Try 
                    Return CType(Me(Me.tableSito_Puntuale.ubicazione_comColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ubicazione_com' in table 'Sito_Puntuale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSito_Puntuale.ubicazione_comColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_SPU() As String
            Get
                Try 
                    Return CType(Me(Me.tableSito_Puntuale.ID_SPUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_SPU' in table 'Sito_Puntuale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSito_Puntuale.ID_SPUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property coord_X() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSito_Puntuale.coord_XColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'coord_X' in table 'Sito_Puntuale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSito_Puntuale.coord_XColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property coord_Y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSito_Puntuale.coord_YColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'coord_Y' in table 'Sito_Puntuale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSito_Puntuale.coord_YColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mod_identcoord() As String
            Get
                Try 
                    Return CType(Me(Me.tableSito_Puntuale.mod_identcoordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mod_identcoord' in table 'Sito_Puntuale' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSito_Puntuale.mod_identcoordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ANA_ComuniRow() As ANA_ComuniRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ANA_ComuniSito_Puntuale")),ANA_ComuniRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ANA_ComuniSito_Puntuale"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isubicazione_provNull() As Boolean
            Return Me.IsNull(Me.tableSito_Puntuale.ubicazione_provColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setubicazione_provNull()
            Me(Me.tableSito_Puntuale.ubicazione_provColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isubicazione_comNull() As Boolean
            Return Me.IsNull(Me.tableSito_Puntuale.ubicazione_comColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setubicazione_comNull()
            Me(Me.tableSito_Puntuale.ubicazione_comColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsID_SPUNull() As Boolean
            Return Me.IsNull(Me.tableSito_Puntuale.ID_SPUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetID_SPUNull()
            Me(Me.tableSito_Puntuale.ID_SPUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscoord_XNull() As Boolean
            Return Me.IsNull(Me.tableSito_Puntuale.coord_XColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcoord_XNull()
            Me(Me.tableSito_Puntuale.coord_XColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscoord_YNull() As Boolean
            Return Me.IsNull(Me.tableSito_Puntuale.coord_YColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcoord_YNull()
            Me(Me.tableSito_Puntuale.coord_YColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismod_identcoordNull() As Boolean
            Return Me.IsNull(Me.tableSito_Puntuale.mod_identcoordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmod_identcoordNull()
            Me(Me.tableSito_Puntuale.mod_identcoordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetIndagini_PuntualiRows() As Indagini_PuntualiRow()
            If (Me.Table.ChildRelations("Sito_PuntualeIndagini_Puntuali") Is Nothing) Then
                Return New Indagini_PuntualiRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Sito_PuntualeIndagini_Puntuali")),Indagini_PuntualiRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Sito_PuntualeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Sito_PuntualeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Sito_PuntualeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As Sito_PuntualeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
