Option Strict Off
Option Explicit On

Partial Public Class CdI_TabelleDataSet
    Inherits Global.System.Data.DataSet
    
    Public Class DES_tipo_quotaRow
        Inherits Global.System.Data.DataRow
        
        Private tableDES_tipo_quota As DES_tipo_quotaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDES_tipo_quota = CType(Me.Table,DES_tipo_quotaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tipo_quota() As String
            Get
                Return CType(Me(Me.tableDES_tipo_quota.tipo_quotaColumn),String)
            End Get
            Set
                Me(Me.tableDES_tipo_quota.tipo_quotaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property leg_tipo_coor() As String
            Get
                Try 
                    Return CType(Me(Me.tableDES_tipo_quota.leg_tipo_coorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'leg_tipo_coor' in table 'DES_tipo_quota' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDES_tipo_quota.leg_tipo_coorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isleg_tipo_coorNull() As Boolean
            Return Me.IsNull(Me.tableDES_tipo_quota.leg_tipo_coorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setleg_tipo_coorNull()
            Me(Me.tableDES_tipo_quota.leg_tipo_coorColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Indagini_LineariRow
        Inherits Global.System.Data.DataRow
        
        Private tableIndagini_Lineari As Indagini_LineariDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIndagini_Lineari = CType(Me.Table,Indagini_LineariDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pkey_sln() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIndagini_Lineari.pkey_slnColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pkey_sln' in table 'Indagini_Lineari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndagini_Lineari.pkey_slnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pkey_indln() As Integer
            Get
                Return CType(Me(Me.tableIndagini_Lineari.pkey_indlnColumn),Integer)
            End Get
            Set
                Me(Me.tableIndagini_Lineari.pkey_indlnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property classe_ind() As String
            Get
                Try 
                    Return CType(Me(Me.tableIndagini_Lineari.classe_indColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'classe_ind' in table 'Indagini_Lineari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndagini_Lineari.classe_indColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tipo_ind() As String
            Get
                Try 
                    Return CType(Me(Me.tableIndagini_Lineari.tipo_indColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipo_ind' in table 'Indagini_Lineari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndagini_Lineari.tipo_indColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_INDLN() As String
            Get
                Try 
                    Return CType(Me(Me.tableIndagini_Lineari.ID_INDLNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_INDLN' in table 'Indagini_Lineari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndagini_Lineari.ID_INDLNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_indlnex() As String
            Get
                Try 
                    Return CType(Me(Me.tableIndagini_Lineari.id_indlnexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_indlnex' in table 'Indagini_Lineari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndagini_Lineari.id_indlnexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property arch_ex() As String
            Get
                Try 
                    Return CType(Me(Me.tableIndagini_Lineari.arch_exColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arch_ex' in table 'Indagini_Lineari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndagini_Lineari.arch_exColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property note_indln() As String
            Get
                Try 
                    Return CType(Me(Me.tableIndagini_Lineari.note_indlnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'note_indln' in table 'Indagini_Lineari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndagini_Lineari.note_indlnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property data_ind() As Date
            Get
                Try 
                    Return CType(Me(Me.tableIndagini_Lineari.data_indColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'data_ind' in table 'Indagini_Lineari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndagini_Lineari.data_indColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property doc_pag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIndagini_Lineari.doc_pagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'doc_pag' in table 'Indagini_Lineari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndagini_Lineari.doc_pagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property doc_ind() As String
            Get
                Try 
                    Return CType(Me(Me.tableIndagini_Lineari.doc_indColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'doc_ind' in table 'Indagini_Lineari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndagini_Lineari.doc_indColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sito_LineareRow() As Sito_LineareRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Sito_LineareIndagini_Lineari")),Sito_LineareRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Sito_LineareIndagini_Lineari"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispkey_slnNull() As Boolean
            Return Me.IsNull(Me.tableIndagini_Lineari.pkey_slnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpkey_slnNull()
            Me(Me.tableIndagini_Lineari.pkey_slnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isclasse_indNull() As Boolean
            Return Me.IsNull(Me.tableIndagini_Lineari.classe_indColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setclasse_indNull()
            Me(Me.tableIndagini_Lineari.classe_indColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Istipo_indNull() As Boolean
            Return Me.IsNull(Me.tableIndagini_Lineari.tipo_indColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Settipo_indNull()
            Me(Me.tableIndagini_Lineari.tipo_indColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsID_INDLNNull() As Boolean
            Return Me.IsNull(Me.tableIndagini_Lineari.ID_INDLNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetID_INDLNNull()
            Me(Me.tableIndagini_Lineari.ID_INDLNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_indlnexNull() As Boolean
            Return Me.IsNull(Me.tableIndagini_Lineari.id_indlnexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_indlnexNull()
            Me(Me.tableIndagini_Lineari.id_indlnexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarch_exNull() As Boolean
            Return Me.IsNull(Me.tableIndagini_Lineari.arch_exColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarch_exNull()
            Me(Me.tableIndagini_Lineari.arch_exColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isnote_indlnNull() As Boolean
            Return Me.IsNull(Me.tableIndagini_Lineari.note_indlnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setnote_indlnNull()
            Me(Me.tableIndagini_Lineari.note_indlnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdata_indNull() As Boolean
            Return Me.IsNull(Me.tableIndagini_Lineari.data_indColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdata_indNull()
            Me(Me.tableIndagini_Lineari.data_indColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdoc_pagNull() As Boolean
            Return Me.IsNull(Me.tableIndagini_Lineari.doc_pagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdoc_pagNull()
            Me(Me.tableIndagini_Lineari.doc_pagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdoc_indNull() As Boolean
            Return Me.IsNull(Me.tableIndagini_Lineari.doc_indColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdoc_indNull()
            Me(Me.tableIndagini_Lineari.doc_indColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetParametri_LineariRows() As Parametri_LineariRow()
            If (Me.Table.ChildRelations("Indagini_LineariParametri_Lineari") Is Nothing) Then
                Return New Parametri_LineariRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Indagini_LineariParametri_Lineari")),Parametri_LineariRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Indagini_PuntualiRow
        Inherits Global.System.Data.DataRow
        
        Private tableIndagini_Puntuali As Indagini_PuntualiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIndagini_Puntuali = CType(Me.Table,Indagini_PuntualiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pkey_spu() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIndagini_Puntuali.pkey_spuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pkey_spu' in table 'Indagini_Puntuali' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndagini_Puntuali.pkey_spuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pkey_indpu() As Integer
            Get
                Return CType(Me(Me.tableIndagini_Puntuali.pkey_indpuColumn),Integer)
            End Get
            Set
                Me(Me.tableIndagini_Puntuali.pkey_indpuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property classe_ind() As String
            Get
                Try 
                    Return CType(Me(Me.tableIndagini_Puntuali.classe_indColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'classe_ind' in table 'Indagini_Puntuali' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndagini_Puntuali.classe_indColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tipo_ind() As String
            Get
                Try 
                    Return CType(Me(Me.tableIndagini_Puntuali.tipo_indColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipo_ind' in table 'Indagini_Puntuali' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndagini_Puntuali.tipo_indColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_INDPU() As String
            Get
                Try 
                    Return CType(Me(Me.tableIndagini_Puntuali.ID_INDPUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_INDPU' in table 'Indagini_Puntuali' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndagini_Puntuali.ID_INDPUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_indpuex() As String
            Get
                Try 
                    Return CType(Me(Me.tableIndagini_Puntuali.id_indpuexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_indpuex' in table 'Indagini_Puntuali' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndagini_Puntuali.id_indpuexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property arch_ex() As String
            Get
                Try 
                    Return CType(Me(Me.tableIndagini_Puntuali.arch_exColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'arch_ex' in table 'Indagini_Puntuali' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndagini_Puntuali.arch_exColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property note_ind() As String
            Get
                Try 
                    Return CType(Me(Me.tableIndagini_Puntuali.note_indColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'note_ind' in table 'Indagini_Puntuali' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndagini_Puntuali.note_indColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property prof_top() As Single
            Get
                Try 
                    Return CType(Me(Me.tableIndagini_Puntuali.prof_topColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prof_top' in table 'Indagini_Puntuali' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndagini_Puntuali.prof_topColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property prof_bot() As Single
            Get
                Try 
                    Return CType(Me(Me.tableIndagini_Puntuali.prof_botColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prof_bot' in table 'Indagini_Puntuali' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndagini_Puntuali.prof_botColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property spessore() As Single
            Get
                Try 
                    Return CType(Me(Me.tableIndagini_Puntuali.spessoreColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'spessore' in table 'Indagini_Puntuali' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndagini_Puntuali.spessoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property quota_slm_top() As Single
            Get
                Try 
                    Return CType(Me(Me.tableIndagini_Puntuali.quota_slm_topColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'quota_slm_top' in table 'Indagini_Puntuali' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndagini_Puntuali.quota_slm_topColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property quota_slm_bot() As Single
            Get
                Try 
                    Return CType(Me(Me.tableIndagini_Puntuali.quota_slm_botColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'quota_slm_bot' in table 'Indagini_Puntuali' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndagini_Puntuali.quota_slm_botColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property data_ind() As Date
            Get
                Try 
                    Return CType(Me(Me.tableIndagini_Puntuali.data_indColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'data_ind' in table 'Indagini_Puntuali' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndagini_Puntuali.data_indColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property doc_pag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIndagini_Puntuali.doc_pagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'doc_pag' in table 'Indagini_Puntuali' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndagini_Puntuali.doc_pagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sito_PuntualeRow() As Sito_PuntualeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Sito_PuntualeIndagini_Puntuali")),Sito_PuntualeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Sito_PuntualeIndagini_Puntuali"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispkey_spuNull() As Boolean
            Return Me.IsNull(Me.tableIndagini_Puntuali.pkey_spuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpkey_spuNull()
            Me(Me.tableIndagini_Puntuali.pkey_spuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isclasse_indNull() As Boolean
            Return Me.IsNull(Me.tableIndagini_Puntuali.classe_indColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setclasse_indNull()
            Me(Me.tableIndagini_Puntuali.classe_indColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Istipo_indNull() As Boolean
            Return Me.IsNull(Me.tableIndagini_Puntuali.tipo_indColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Settipo_indNull()
            Me(Me.tableIndagini_Puntuali.tipo_indColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsID_INDPUNull() As Boolean
            Return Me.IsNull(Me.tableIndagini_Puntuali.ID_INDPUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetID_INDPUNull()
            Me(Me.tableIndagini_Puntuali.ID_INDPUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_indpuexNull() As Boolean
            Return Me.IsNull(Me.tableIndagini_Puntuali.id_indpuexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_indpuexNull()
            Me(Me.tableIndagini_Puntuali.id_indpuexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarch_exNull() As Boolean
            Return Me.IsNull(Me.tableIndagini_Puntuali.arch_exColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarch_exNull()
            Me(Me.tableIndagini_Puntuali.arch_exColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isnote_indNull() As Boolean
            Return Me.IsNull(Me.tableIndagini_Puntuali.note_indColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setnote_indNull()
            Me(Me.tableIndagini_Puntuali.note_indColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isprof_topNull() As Boolean
            Return Me.IsNull(Me.tableIndagini_Puntuali.prof_topColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setprof_topNull()
            Me(Me.tableIndagini_Puntuali.prof_topColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isprof_botNull() As Boolean
            Return Me.IsNull(Me.tableIndagini_Puntuali.prof_botColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setprof_botNull()
            Me(Me.tableIndagini_Puntuali.prof_botColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsspessoreNull() As Boolean
            Return Me.IsNull(Me.tableIndagini_Puntuali.spessoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetspessoreNull()
            Me(Me.tableIndagini_Puntuali.spessoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isquota_slm_topNull() As Boolean
            Return Me.IsNull(Me.tableIndagini_Puntuali.quota_slm_topColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setquota_slm_topNull()
            Me(Me.tableIndagini_Puntuali.quota_slm_topColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isquota_slm_botNull() As Boolean
            Return Me.IsNull(Me.tableIndagini_Puntuali.quota_slm_botColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setquota_slm_botNull()
            Me(Me.tableIndagini_Puntuali.quota_slm_botColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdata_indNull() As Boolean
            Return Me.IsNull(Me.tableIndagini_Puntuali.data_indColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdata_indNull()
            Me(Me.tableIndagini_Puntuali.data_indColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdoc_pagNull() As Boolean
            Return Me.IsNull(Me.tableIndagini_Puntuali.doc_pagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdoc_pagNull()
            Me(Me.tableIndagini_Puntuali.doc_pagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetParametri_PuntualiRows() As Parametri_PuntualiRow()
            If (Me.Table.ChildRelations("Indagini_PuntualiParametri_Puntuali") Is Nothing) Then
                Return New Parametri_PuntualiRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Indagini_PuntualiParametri_Puntuali")),Parametri_PuntualiRow())
            End If
        End Function
        
    End Class
    
End Class
