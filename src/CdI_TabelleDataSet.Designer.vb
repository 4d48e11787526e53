'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CdI_TabelleDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CdI_TabelleDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableANA_Comuni As ANA_ComuniDataTable
    
    Private tableANA_Parametri As ANA_ParametriDataTable
    
    Private tableCurve As CurveDataTable
    
    Private tableDES_aff_misura As DES_aff_misuraDataTable
    
    Private tableDES_classe_indagine As DES_classe_indagineDataTable
    
    Private tableDES_genero_indagine As DES_genero_indagineDataTable
    
    Private tableDES_Parametri As DES_ParametriDataTable
    
    Private tableDES_strati_lito As DES_strati_litoDataTable
    
    Private tableDES_tipo_coor As DES_tipo_coorDataTable
    
    Private tableDES_tipo_indagine As DES_tipo_indagineDataTable
    
    Private tableDES_tipo_quota As DES_tipo_quotaDataTable
    
    Private tableIndagini_Lineari As Indagini_LineariDataTable
    
    Private tableIndagini_Puntuali As Indagini_PuntualiDataTable
    
    Private tableParametri_Lineari As Parametri_LineariDataTable
    
    Private tableParametri_Puntuali As Parametri_PuntualiDataTable
    
    Private tableSito_Lineare As Sito_LineareDataTable
    
    Private tableSito_Puntuale As Sito_PuntualeDataTable
    
    Private _relation_48AE2273_D24B_488C_85F8_76BB5371F78D_ As Global.System.Data.DataRelation
    
    Private _relation_7A7E4002_E182_42CC_9E23_600794109E21_ As Global.System.Data.DataRelation
    
    Private _relation_C829AA4B_FC19_432C_8606_BCF604ACFA35_ As Global.System.Data.DataRelation
    
    Private _relation_E118E852_68BB_4737_8936_1B0FAD595D65_ As Global.System.Data.DataRelation
    
    Private relationParametri_PuntualiCurve As Global.System.Data.DataRelation
    
    Private relationSito_LineareIndagini_Lineari As Global.System.Data.DataRelation
    
    Private relationSito_PuntualeIndagini_Puntuali As Global.System.Data.DataRelation
    
    Private relationIndagini_LineariParametri_Lineari As Global.System.Data.DataRelation
    
    Private relationIndagini_PuntualiParametri_Puntuali As Global.System.Data.DataRelation
    
    Private relationANA_ComuniSito_Lineare As Global.System.Data.DataRelation
    
    Private relationANA_ComuniSito_Puntuale As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("ANA_Comuni")) Is Nothing) Then
                MyBase.Tables.Add(New ANA_ComuniDataTable(ds.Tables("ANA_Comuni")))
            End If
            If (Not (ds.Tables("ANA_Parametri")) Is Nothing) Then
                MyBase.Tables.Add(New ANA_ParametriDataTable(ds.Tables("ANA_Parametri")))
            End If
            If (Not (ds.Tables("Curve")) Is Nothing) Then
                MyBase.Tables.Add(New CurveDataTable(ds.Tables("Curve")))
            End If
            If (Not (ds.Tables("DES_aff_misura")) Is Nothing) Then
                MyBase.Tables.Add(New DES_aff_misuraDataTable(ds.Tables("DES_aff_misura")))
            End If
            If (Not (ds.Tables("DES_classe_indagine")) Is Nothing) Then
                MyBase.Tables.Add(New DES_classe_indagineDataTable(ds.Tables("DES_classe_indagine")))
            End If
            If (Not (ds.Tables("DES_genero_indagine")) Is Nothing) Then
                MyBase.Tables.Add(New DES_genero_indagineDataTable(ds.Tables("DES_genero_indagine")))
            End If
            If (Not (ds.Tables("DES_Parametri")) Is Nothing) Then
                MyBase.Tables.Add(New DES_ParametriDataTable(ds.Tables("DES_Parametri")))
            End If
            If (Not (ds.Tables("DES_strati_lito")) Is Nothing) Then
                MyBase.Tables.Add(New DES_strati_litoDataTable(ds.Tables("DES_strati_lito")))
            End If
            If (Not (ds.Tables("DES_tipo_coor")) Is Nothing) Then
                MyBase.Tables.Add(New DES_tipo_coorDataTable(ds.Tables("DES_tipo_coor")))
            End If
            If (Not (ds.Tables("DES_tipo_indagine")) Is Nothing) Then
                MyBase.Tables.Add(New DES_tipo_indagineDataTable(ds.Tables("DES_tipo_indagine")))
            End If
            If (Not (ds.Tables("DES_tipo_quota")) Is Nothing) Then
                MyBase.Tables.Add(New DES_tipo_quotaDataTable(ds.Tables("DES_tipo_quota")))
            End If
            If (Not (ds.Tables("Indagini_Lineari")) Is Nothing) Then
                MyBase.Tables.Add(New Indagini_LineariDataTable(ds.Tables("Indagini_Lineari")))
            End If
            If (Not (ds.Tables("Indagini_Puntuali")) Is Nothing) Then
                MyBase.Tables.Add(New Indagini_PuntualiDataTable(ds.Tables("Indagini_Puntuali")))
            End If
            If (Not (ds.Tables("Parametri_Lineari")) Is Nothing) Then
                MyBase.Tables.Add(New Parametri_LineariDataTable(ds.Tables("Parametri_Lineari")))
            End If
            If (Not (ds.Tables("Parametri_Puntuali")) Is Nothing) Then
                MyBase.Tables.Add(New Parametri_PuntualiDataTable(ds.Tables("Parametri_Puntuali")))
            End If
            If (Not (ds.Tables("Sito_Lineare")) Is Nothing) Then
                MyBase.Tables.Add(New Sito_LineareDataTable(ds.Tables("Sito_Lineare")))
            End If
            If (Not (ds.Tables("Sito_Puntuale")) Is Nothing) Then
                MyBase.Tables.Add(New Sito_PuntualeDataTable(ds.Tables("Sito_Puntuale")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ANA_Comuni() As ANA_ComuniDataTable
        Get
            Return Me.tableANA_Comuni
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ANA_Parametri() As ANA_ParametriDataTable
        Get
            Return Me.tableANA_Parametri
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Curve() As CurveDataTable
        Get
            Return Me.tableCurve
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DES_aff_misura() As DES_aff_misuraDataTable
        Get
            Return Me.tableDES_aff_misura
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DES_classe_indagine() As DES_classe_indagineDataTable
        Get
            Return Me.tableDES_classe_indagine
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DES_genero_indagine() As DES_genero_indagineDataTable
        Get
            Return Me.tableDES_genero_indagine
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DES_Parametri() As DES_ParametriDataTable
        Get
            Return Me.tableDES_Parametri
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DES_strati_lito() As DES_strati_litoDataTable
        Get
            Return Me.tableDES_strati_lito
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DES_tipo_coor() As DES_tipo_coorDataTable
        Get
            Return Me.tableDES_tipo_coor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DES_tipo_indagine() As DES_tipo_indagineDataTable
        Get
            Return Me.tableDES_tipo_indagine
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DES_tipo_quota() As DES_tipo_quotaDataTable
        Get
            Return Me.tableDES_tipo_quota
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Indagini_Lineari() As Indagini_LineariDataTable
        Get
            Return Me.tableIndagini_Lineari
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Indagini_Puntuali() As Indagini_PuntualiDataTable
        Get
            Return Me.tableIndagini_Puntuali
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Parametri_Lineari() As Parametri_LineariDataTable
        Get
            Return Me.tableParametri_Lineari
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Parametri_Puntuali() As Parametri_PuntualiDataTable
        Get
            Return Me.tableParametri_Puntuali
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sito_Lineare() As Sito_LineareDataTable
        Get
            Return Me.tableSito_Lineare
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sito_Puntuale() As Sito_PuntualeDataTable
        Get
            Return Me.tableSito_Puntuale
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As CdI_TabelleDataSet = CType(MyBase.Clone,CdI_TabelleDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("ANA_Comuni")) Is Nothing) Then
                MyBase.Tables.Add(New ANA_ComuniDataTable(ds.Tables("ANA_Comuni")))
            End If
            If (Not (ds.Tables("ANA_Parametri")) Is Nothing) Then
                MyBase.Tables.Add(New ANA_ParametriDataTable(ds.Tables("ANA_Parametri")))
            End If
            If (Not (ds.Tables("Curve")) Is Nothing) Then
                MyBase.Tables.Add(New CurveDataTable(ds.Tables("Curve")))
            End If
            If (Not (ds.Tables("DES_aff_misura")) Is Nothing) Then
                MyBase.Tables.Add(New DES_aff_misuraDataTable(ds.Tables("DES_aff_misura")))
            End If
            If (Not (ds.Tables("DES_classe_indagine")) Is Nothing) Then
                MyBase.Tables.Add(New DES_classe_indagineDataTable(ds.Tables("DES_classe_indagine")))
            End If
            If (Not (ds.Tables("DES_genero_indagine")) Is Nothing) Then
                MyBase.Tables.Add(New DES_genero_indagineDataTable(ds.Tables("DES_genero_indagine")))
            End If
            If (Not (ds.Tables("DES_Parametri")) Is Nothing) Then
                MyBase.Tables.Add(New DES_ParametriDataTable(ds.Tables("DES_Parametri")))
            End If
            If (Not (ds.Tables("DES_strati_lito")) Is Nothing) Then
                MyBase.Tables.Add(New DES_strati_litoDataTable(ds.Tables("DES_strati_lito")))
            End If
            If (Not (ds.Tables("DES_tipo_coor")) Is Nothing) Then
                MyBase.Tables.Add(New DES_tipo_coorDataTable(ds.Tables("DES_tipo_coor")))
            End If
            If (Not (ds.Tables("DES_tipo_indagine")) Is Nothing) Then
                MyBase.Tables.Add(New DES_tipo_indagineDataTable(ds.Tables("DES_tipo_indagine")))
            End If
            If (Not (ds.Tables("DES_tipo_quota")) Is Nothing) Then
                MyBase.Tables.Add(New DES_tipo_quotaDataTable(ds.Tables("DES_tipo_quota")))
            End If
            If (Not (ds.Tables("Indagini_Lineari")) Is Nothing) Then
                MyBase.Tables.Add(New Indagini_LineariDataTable(ds.Tables("Indagini_Lineari")))
            End If
            If (Not (ds.Tables("Indagini_Puntuali")) Is Nothing) Then
                MyBase.Tables.Add(New Indagini_PuntualiDataTable(ds.Tables("Indagini_Puntuali")))
            End If
            If (Not (ds.Tables("Parametri_Lineari")) Is Nothing) Then
                MyBase.Tables.Add(New Parametri_LineariDataTable(ds.Tables("Parametri_Lineari")))
            End If
            If (Not (ds.Tables("Parametri_Puntuali")) Is Nothing) Then
                MyBase.Tables.Add(New Parametri_PuntualiDataTable(ds.Tables("Parametri_Puntuali")))
            End If
            If (Not (ds.Tables("Sito_Lineare")) Is Nothing) Then
                MyBase.Tables.Add(New Sito_LineareDataTable(ds.Tables("Sito_Lineare")))
            End If
            If (Not (ds.Tables("Sito_Puntuale")) Is Nothing) Then
                MyBase.Tables.Add(New Sito_PuntualeDataTable(ds.Tables("Sito_Puntuale")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableANA_Comuni = CType(MyBase.Tables("ANA_Comuni"),ANA_ComuniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableANA_Comuni) Is Nothing) Then
                Me.tableANA_Comuni.InitVars
            End If
        End If
        Me.tableANA_Parametri = CType(MyBase.Tables("ANA_Parametri"),ANA_ParametriDataTable)
        If (initTable = true) Then
            If (Not (Me.tableANA_Parametri) Is Nothing) Then
                Me.tableANA_Parametri.InitVars
            End If
        End If
        Me.tableCurve = CType(MyBase.Tables("Curve"),CurveDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCurve) Is Nothing) Then
                Me.tableCurve.InitVars
            End If
        End If
        Me.tableDES_aff_misura = CType(MyBase.Tables("DES_aff_misura"),DES_aff_misuraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDES_aff_misura) Is Nothing) Then
                Me.tableDES_aff_misura.InitVars
            End If
        End If
        Me.tableDES_classe_indagine = CType(MyBase.Tables("DES_classe_indagine"),DES_classe_indagineDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDES_classe_indagine) Is Nothing) Then
                Me.tableDES_classe_indagine.InitVars
            End If
        End If
        Me.tableDES_genero_indagine = CType(MyBase.Tables("DES_genero_indagine"),DES_genero_indagineDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDES_genero_indagine) Is Nothing) Then
                Me.tableDES_genero_indagine.InitVars
            End If
        End If
        Me.tableDES_Parametri = CType(MyBase.Tables("DES_Parametri"),DES_ParametriDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDES_Parametri) Is Nothing) Then
                Me.tableDES_Parametri.InitVars
            End If
        End If
        Me.tableDES_strati_lito = CType(MyBase.Tables("DES_strati_lito"),DES_strati_litoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDES_strati_lito) Is Nothing) Then
                Me.tableDES_strati_lito.InitVars
            End If
        End If
        Me.tableDES_tipo_coor = CType(MyBase.Tables("DES_tipo_coor"),DES_tipo_coorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDES_tipo_coor) Is Nothing) Then
                Me.tableDES_tipo_coor.InitVars
            End If
        End If
        Me.tableDES_tipo_indagine = CType(MyBase.Tables("DES_tipo_indagine"),DES_tipo_indagineDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDES_tipo_indagine) Is Nothing) Then
                Me.tableDES_tipo_indagine.InitVars
            End If
        End If
        Me.tableDES_tipo_quota = CType(MyBase.Tables("DES_tipo_quota"),DES_tipo_quotaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDES_tipo_quota) Is Nothing) Then
                Me.tableDES_tipo_quota.InitVars
            End If
        End If
        Me.tableIndagini_Lineari = CType(MyBase.Tables("Indagini_Lineari"),Indagini_LineariDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIndagini_Lineari) Is Nothing) Then
                Me.tableIndagini_Lineari.InitVars
            End If
        End If
        Me.tableIndagini_Puntuali = CType(MyBase.Tables("Indagini_Puntuali"),Indagini_PuntualiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIndagini_Puntuali) Is Nothing) Then
                Me.tableIndagini_Puntuali.InitVars
            End If
        End If
        Me.tableParametri_Lineari = CType(MyBase.Tables("Parametri_Lineari"),Parametri_LineariDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParametri_Lineari) Is Nothing) Then
                Me.tableParametri_Lineari.InitVars
            End If
        End If
        Me.tableParametri_Puntuali = CType(MyBase.Tables("Parametri_Puntuali"),Parametri_PuntualiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParametri_Puntuali) Is Nothing) Then
                Me.tableParametri_Puntuali.InitVars
            End If
        End If
        Me.tableSito_Lineare = CType(MyBase.Tables("Sito_Lineare"),Sito_LineareDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSito_Lineare) Is Nothing) Then
                Me.tableSito_Lineare.InitVars
            End If
        End If
        Me.tableSito_Puntuale = CType(MyBase.Tables("Sito_Puntuale"),Sito_PuntualeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSito_Puntuale) Is Nothing) Then
                Me.tableSito_Puntuale.InitVars
            End If
        End If
        Me._relation_48AE2273_D24B_488C_85F8_76BB5371F78D_ = Me.Relations("{48AE2273-D24B-488C-85F8-76BB5371F78D}")
        Me._relation_7A7E4002_E182_42CC_9E23_600794109E21_ = Me.Relations("{7A7E4002-E182-42CC-9E23-600794109E21}")
        Me._relation_C829AA4B_FC19_432C_8606_BCF604ACFA35_ = Me.Relations("{C829AA4B-FC19-432C-8606-BCF604ACFA35}")
        Me._relation_E118E852_68BB_4737_8936_1B0FAD595D65_ = Me.Relations("{E118E852-68BB-4737-8936-1B0FAD595D65}")
        Me.relationParametri_PuntualiCurve = Me.Relations("Parametri_PuntualiCurve")
        Me.relationSito_LineareIndagini_Lineari = Me.Relations("Sito_LineareIndagini_Lineari")
        Me.relationSito_PuntualeIndagini_Puntuali = Me.Relations("Sito_PuntualeIndagini_Puntuali")
        Me.relationIndagini_LineariParametri_Lineari = Me.Relations("Indagini_LineariParametri_Lineari")
        Me.relationIndagini_PuntualiParametri_Puntuali = Me.Relations("Indagini_PuntualiParametri_Puntuali")
        Me.relationANA_ComuniSito_Lineare = Me.Relations("ANA_ComuniSito_Lineare")
        Me.relationANA_ComuniSito_Puntuale = Me.Relations("ANA_ComuniSito_Puntuale")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "CdI_TabelleDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CdI_TabelleDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableANA_Comuni = New ANA_ComuniDataTable()
        MyBase.Tables.Add(Me.tableANA_Comuni)
        Me.tableANA_Parametri = New ANA_ParametriDataTable()
        MyBase.Tables.Add(Me.tableANA_Parametri)
        Me.tableCurve = New CurveDataTable()
        MyBase.Tables.Add(Me.tableCurve)
        Me.tableDES_aff_misura = New DES_aff_misuraDataTable()
        MyBase.Tables.Add(Me.tableDES_aff_misura)
        Me.tableDES_classe_indagine = New DES_classe_indagineDataTable()
        MyBase.Tables.Add(Me.tableDES_classe_indagine)
        Me.tableDES_genero_indagine = New DES_genero_indagineDataTable()
        MyBase.Tables.Add(Me.tableDES_genero_indagine)
        Me.tableDES_Parametri = New DES_ParametriDataTable()
        MyBase.Tables.Add(Me.tableDES_Parametri)
        Me.tableDES_strati_lito = New DES_strati_litoDataTable()
        MyBase.Tables.Add(Me.tableDES_strati_lito)
        Me.tableDES_tipo_coor = New DES_tipo_coorDataTable()
        MyBase.Tables.Add(Me.tableDES_tipo_coor)
        Me.tableDES_tipo_indagine = New DES_tipo_indagineDataTable()
        MyBase.Tables.Add(Me.tableDES_tipo_indagine)
        Me.tableDES_tipo_quota = New DES_tipo_quotaDataTable()
        MyBase.Tables.Add(Me.tableDES_tipo_quota)
        Me.tableIndagini_Lineari = New Indagini_LineariDataTable()
        MyBase.Tables.Add(Me.tableIndagini_Lineari)
        Me.tableIndagini_Puntuali = New Indagini_PuntualiDataTable()
        MyBase.Tables.Add(Me.tableIndagini_Puntuali)
        Me.tableParametri_Lineari = New Parametri_LineariDataTable()
        MyBase.Tables.Add(Me.tableParametri_Lineari)
        Me.tableParametri_Puntuali = New Parametri_PuntualiDataTable()
        MyBase.Tables.Add(Me.tableParametri_Puntuali)
        Me.tableSito_Lineare = New Sito_LineareDataTable()
        MyBase.Tables.Add(Me.tableSito_Lineare)
        Me.tableSito_Puntuale = New Sito_PuntualeDataTable()
        MyBase.Tables.Add(Me.tableSito_Puntuale)
        Me._relation_48AE2273_D24B_488C_85F8_76BB5371F78D_ = New Global.System.Data.DataRelation("{48AE2273-D24B-488C-85F8-76BB5371F78D}", New Global.System.Data.DataColumn() {Me.tableDES_tipo_indagine.id_tipColumn}, New Global.System.Data.DataColumn() {Me.tableANA_Parametri.id_tipColumn}, false)
        Me.Relations.Add(Me._relation_48AE2273_D24B_488C_85F8_76BB5371F78D_)
        Me._relation_7A7E4002_E182_42CC_9E23_600794109E21_ = New Global.System.Data.DataRelation("{7A7E4002-E182-42CC-9E23-600794109E21}", New Global.System.Data.DataColumn() {Me.tableDES_Parametri.id_parColumn}, New Global.System.Data.DataColumn() {Me.tableANA_Parametri.id_parColumn}, false)
        Me.Relations.Add(Me._relation_7A7E4002_E182_42CC_9E23_600794109E21_)
        Me._relation_C829AA4B_FC19_432C_8606_BCF604ACFA35_ = New Global.System.Data.DataRelation("{C829AA4B-FC19-432C-8606-BCF604ACFA35}", New Global.System.Data.DataColumn() {Me.tableDES_classe_indagine.id_claColumn}, New Global.System.Data.DataColumn() {Me.tableANA_Parametri.id_claColumn}, false)
        Me.Relations.Add(Me._relation_C829AA4B_FC19_432C_8606_BCF604ACFA35_)
        Me._relation_E118E852_68BB_4737_8936_1B0FAD595D65_ = New Global.System.Data.DataRelation("{E118E852-68BB-4737-8936-1B0FAD595D65}", New Global.System.Data.DataColumn() {Me.tableDES_genero_indagine.id_genColumn}, New Global.System.Data.DataColumn() {Me.tableANA_Parametri.id_genColumn}, false)
        Me.Relations.Add(Me._relation_E118E852_68BB_4737_8936_1B0FAD595D65_)
        Me.relationParametri_PuntualiCurve = New Global.System.Data.DataRelation("Parametri_PuntualiCurve", New Global.System.Data.DataColumn() {Me.tableParametri_Puntuali.pkey_parpuColumn}, New Global.System.Data.DataColumn() {Me.tableCurve.pkey_parpuColumn}, false)
        Me.Relations.Add(Me.relationParametri_PuntualiCurve)
        Me.relationSito_LineareIndagini_Lineari = New Global.System.Data.DataRelation("Sito_LineareIndagini_Lineari", New Global.System.Data.DataColumn() {Me.tableSito_Lineare.pkey_slnColumn}, New Global.System.Data.DataColumn() {Me.tableIndagini_Lineari.pkey_slnColumn}, false)
        Me.Relations.Add(Me.relationSito_LineareIndagini_Lineari)
        Me.relationSito_PuntualeIndagini_Puntuali = New Global.System.Data.DataRelation("Sito_PuntualeIndagini_Puntuali", New Global.System.Data.DataColumn() {Me.tableSito_Puntuale.pkey_spuColumn}, New Global.System.Data.DataColumn() {Me.tableIndagini_Puntuali.pkey_spuColumn}, false)
        Me.Relations.Add(Me.relationSito_PuntualeIndagini_Puntuali)
        Me.relationIndagini_LineariParametri_Lineari = New Global.System.Data.DataRelation("Indagini_LineariParametri_Lineari", New Global.System.Data.DataColumn() {Me.tableIndagini_Lineari.pkey_indlnColumn}, New Global.System.Data.DataColumn() {Me.tableParametri_Lineari.pkey_indlnColumn}, false)
        Me.Relations.Add(Me.relationIndagini_LineariParametri_Lineari)
        Me.relationIndagini_PuntualiParametri_Puntuali = New Global.System.Data.DataRelation("Indagini_PuntualiParametri_Puntuali", New Global.System.Data.DataColumn() {Me.tableIndagini_Puntuali.pkey_indpuColumn}, New Global.System.Data.DataColumn() {Me.tableParametri_Puntuali.pkey_indpuColumn}, false)
        Me.Relations.Add(Me.relationIndagini_PuntualiParametri_Puntuali)
        Me.relationANA_ComuniSito_Lineare = New Global.System.Data.DataRelation("ANA_ComuniSito_Lineare", New Global.System.Data.DataColumn() {Me.tableANA_Comuni.CodISTATColumn}, New Global.System.Data.DataColumn() {Me.tableSito_Lineare.ubicazione_comColumn}, false)
        Me.Relations.Add(Me.relationANA_ComuniSito_Lineare)
        Me.relationANA_ComuniSito_Puntuale = New Global.System.Data.DataRelation("ANA_ComuniSito_Puntuale", New Global.System.Data.DataColumn() {Me.tableANA_Comuni.CodISTATColumn}, New Global.System.Data.DataColumn() {Me.tableSito_Puntuale.ubicazione_comColumn}, false)
        Me.Relations.Add(Me.relationANA_ComuniSito_Puntuale)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As CdI_TabelleDataSet = New CdI_TabelleDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Sito_PuntualeRowChangeEventHandler(ByVal sender As Object, ByVal e As Sito_PuntualeRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class ANA_ComuniDataTable
        Inherits Global.System.Data.TypedTableBase(Of ANA_ComuniRow)
        
        Private columnCodISTAT As Global.System.Data.DataColumn
        
        Private columnCodISTATCom As Global.System.Data.DataColumn
        
        Private columnComune As Global.System.Data.DataColumn
        
        Private columnCodISTATPro As Global.System.Data.DataColumn
        
        Private columnProvincia As Global.System.Data.DataColumn
        
        Private columnCodISTATReg As Global.System.Data.DataColumn
        
        Private columnRegione As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ANA_Comuni"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodISTATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodISTAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodISTATComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodISTATCom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComuneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComune
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodISTATProColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodISTATPro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProvinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvincia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodISTATRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodISTATReg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RegioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodISTAT = MyBase.Columns("CodISTAT")
            Me.columnCodISTATCom = MyBase.Columns("CodISTATCom")
            Me.columnComune = MyBase.Columns("Comune")
            Me.columnCodISTATPro = MyBase.Columns("CodISTATPro")
            Me.columnProvincia = MyBase.Columns("Provincia")
            Me.columnCodISTATReg = MyBase.Columns("CodISTATReg")
            Me.columnRegione = MyBase.Columns("Regione")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodISTAT = New Global.System.Data.DataColumn("CodISTAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodISTAT)
            Me.columnCodISTATCom = New Global.System.Data.DataColumn("CodISTATCom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodISTATCom)
            Me.columnComune = New Global.System.Data.DataColumn("Comune", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComune)
            Me.columnCodISTATPro = New Global.System.Data.DataColumn("CodISTATPro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodISTATPro)
            Me.columnProvincia = New Global.System.Data.DataColumn("Provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia)
            Me.columnCodISTATReg = New Global.System.Data.DataColumn("CodISTATReg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodISTATReg)
            Me.columnRegione = New Global.System.Data.DataColumn("Regione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegione)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodISTAT}, true))
            Me.columnCodISTAT.AllowDBNull = false
            Me.columnCodISTAT.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ANA_ComuniRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ANA_ComuniRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class ANA_ParametriDataTable
        Inherits Global.System.Data.TypedTableBase(Of ANA_ParametriRow)
        
        Private columnid_gen As Global.System.Data.DataColumn
        
        Private columnid_cla As Global.System.Data.DataColumn
        
        Private columnid_tip As Global.System.Data.DataColumn
        
        Private columnid_par As Global.System.Data.DataColumn
        
        Private columnopz_curve As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ANA_Parametri"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_genColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_gen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_claColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_cla
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_tipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_tip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_parColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_par
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property opz_curveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnopz_curve
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid_gen = MyBase.Columns("id_gen")
            Me.columnid_cla = MyBase.Columns("id_cla")
            Me.columnid_tip = MyBase.Columns("id_tip")
            Me.columnid_par = MyBase.Columns("id_par")
            Me.columnopz_curve = MyBase.Columns("opz_curve")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid_gen = New Global.System.Data.DataColumn("id_gen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_gen)
            Me.columnid_cla = New Global.System.Data.DataColumn("id_cla", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_cla)
            Me.columnid_tip = New Global.System.Data.DataColumn("id_tip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_tip)
            Me.columnid_par = New Global.System.Data.DataColumn("id_par", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_par)
            Me.columnopz_curve = New Global.System.Data.DataColumn("opz_curve", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnopz_curve)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_gen, Me.columnid_cla, Me.columnid_tip, Me.columnid_par}, true))
            Me.columnid_gen.AllowDBNull = false
            Me.columnid_cla.AllowDBNull = false
            Me.columnid_tip.AllowDBNull = false
            Me.columnid_par.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ANA_ParametriRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ANA_ParametriRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class CurveDataTable
        Inherits Global.System.Data.TypedTableBase(Of CurveRow)
        
        Private columnpkey_curve As Global.System.Data.DataColumn
        
        Private columnpkey_parpu As Global.System.Data.DataColumn
        
        Private columncond_curve As Global.System.Data.DataColumn
        
        Private columnvarx As Global.System.Data.DataColumn
        
        Private columnvary As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Curve"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pkey_curveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpkey_curve
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pkey_parpuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpkey_parpu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cond_curveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncond_curve
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property varxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvarx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property varyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvary
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnpkey_curve = MyBase.Columns("pkey_curve")
            Me.columnpkey_parpu = MyBase.Columns("pkey_parpu")
            Me.columncond_curve = MyBase.Columns("cond_curve")
            Me.columnvarx = MyBase.Columns("varx")
            Me.columnvary = MyBase.Columns("vary")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnpkey_curve = New Global.System.Data.DataColumn("pkey_curve", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpkey_curve)
            Me.columnpkey_parpu = New Global.System.Data.DataColumn("pkey_parpu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpkey_parpu)
            Me.columncond_curve = New Global.System.Data.DataColumn("cond_curve", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncond_curve)
            Me.columnvarx = New Global.System.Data.DataColumn("varx", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvarx)
            Me.columnvary = New Global.System.Data.DataColumn("vary", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvary)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnpkey_curve}, true))
            Me.columnpkey_curve.AllowDBNull = false
            Me.columnpkey_curve.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CurveRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CurveRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class DES_aff_misuraDataTable
        Inherits Global.System.Data.TypedTableBase(Of DES_aff_misuraRow)
        
        Private columnaff_misura As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DES_aff_misura"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property aff_misuraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaff_misura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnaff_misura = MyBase.Columns("aff_misura")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnaff_misura = New Global.System.Data.DataColumn("aff_misura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaff_misura)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnaff_misura}, true))
            Me.columnaff_misura.AllowDBNull = false
            Me.columnaff_misura.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DES_aff_misuraRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DES_aff_misuraRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class DES_classe_indagineDataTable
        Inherits Global.System.Data.TypedTableBase(Of DES_classe_indagineRow)
        
        Private columnid_cla As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DES_classe_indagine"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_claColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_cla
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid_cla = MyBase.Columns("id_cla")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid_cla = New Global.System.Data.DataColumn("id_cla", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_cla)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_cla}, true))
            Me.columnid_cla.AllowDBNull = false
            Me.columnid_cla.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DES_classe_indagineRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DES_classe_indagineRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class DES_genero_indagineDataTable
        Inherits Global.System.Data.TypedTableBase(Of DES_genero_indagineRow)
        
        Private columnid_gen As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DES_genero_indagine"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_genColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_gen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid_gen = MyBase.Columns("id_gen")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid_gen = New Global.System.Data.DataColumn("id_gen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_gen)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_gen}, true))
            Me.columnid_gen.AllowDBNull = false
            Me.columnid_gen.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DES_genero_indagineRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DES_genero_indagineRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class DES_ParametriDataTable
        Inherits Global.System.Data.TypedTableBase(Of DES_ParametriRow)
        
        Private columnid_par As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DES_Parametri"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_parColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_par
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid_par = MyBase.Columns("id_par")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid_par = New Global.System.Data.DataColumn("id_par", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_par)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_par}, true))
            Me.columnid_par.AllowDBNull = false
            Me.columnid_par.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DES_ParametriRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DES_ParametriRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class DES_strati_litoDataTable
        Inherits Global.System.Data.TypedTableBase(Of DES_strati_litoRow)
        
        Private columnstrati_lito As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DES_strati_lito"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property strati_litoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstrati_lito
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnstrati_lito = MyBase.Columns("strati_lito")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnstrati_lito = New Global.System.Data.DataColumn("strati_lito", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstrati_lito)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnstrati_lito}, true))
            Me.columnstrati_lito.AllowDBNull = false
            Me.columnstrati_lito.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DES_strati_litoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DES_strati_litoRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class DES_tipo_coorDataTable
        Inherits Global.System.Data.TypedTableBase(Of DES_tipo_coorRow)
        
        Private columntipo_coor As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DES_tipo_coor"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tipo_coorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipo_coor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columntipo_coor = MyBase.Columns("tipo_coor")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columntipo_coor = New Global.System.Data.DataColumn("tipo_coor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipo_coor)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columntipo_coor}, true))
            Me.columntipo_coor.AllowDBNull = false
            Me.columntipo_coor.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DES_tipo_coorRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DES_tipo_coorRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class DES_tipo_indagineDataTable
        Inherits Global.System.Data.TypedTableBase(Of DES_tipo_indagineRow)
        
        Private columnid_tip As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DES_tipo_indagine"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_tipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_tip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid_tip = MyBase.Columns("id_tip")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid_tip = New Global.System.Data.DataColumn("id_tip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_tip)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_tip}, true))
            Me.columnid_tip.AllowDBNull = false
            Me.columnid_tip.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DES_tipo_indagineRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DES_tipo_indagineRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class DES_tipo_quotaDataTable
        Inherits Global.System.Data.TypedTableBase(Of DES_tipo_quotaRow)
        
        Private columntipo_quota As Global.System.Data.DataColumn
        
        Private columnleg_tipo_coor As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DES_tipo_quota"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tipo_quotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipo_quota
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property leg_tipo_coorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnleg_tipo_coor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columntipo_quota = MyBase.Columns("tipo_quota")
            Me.columnleg_tipo_coor = MyBase.Columns("leg_tipo_coor")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columntipo_quota = New Global.System.Data.DataColumn("tipo_quota", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipo_quota)
            Me.columnleg_tipo_coor = New Global.System.Data.DataColumn("leg_tipo_coor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnleg_tipo_coor)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columntipo_quota}, true))
            Me.columntipo_quota.AllowDBNull = false
            Me.columntipo_quota.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DES_tipo_quotaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DES_tipo_quotaRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class Indagini_LineariDataTable
        Inherits Global.System.Data.TypedTableBase(Of Indagini_LineariRow)
        
        Private columnpkey_sln As Global.System.Data.DataColumn
        
        Private columnpkey_indln As Global.System.Data.DataColumn
        
        Private columnclasse_ind As Global.System.Data.DataColumn
        
        Private columntipo_ind As Global.System.Data.DataColumn
        
        Private columnID_INDLN As Global.System.Data.DataColumn
        
        Private columnid_indlnex As Global.System.Data.DataColumn
        
        Private columnarch_ex As Global.System.Data.DataColumn
        
        Private columnnote_indln As Global.System.Data.DataColumn
        
        Private columndata_ind As Global.System.Data.DataColumn
        
        Private columndoc_pag As Global.System.Data.DataColumn
        
        Private columndoc_ind As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Indagini_Lineari"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pkey_slnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpkey_sln
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pkey_indlnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpkey_indln
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property classe_indColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclasse_ind
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tipo_indColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipo_ind
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ID_INDLNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_INDLN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_indlnexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_indlnex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property arch_exColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarch_ex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property note_indlnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnote_indln
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property data_indColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndata_ind
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property doc_pagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndoc_pag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property doc_indColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndoc_ind
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnpkey_sln = MyBase.Columns("pkey_sln")
            Me.columnpkey_indln = MyBase.Columns("pkey_indln")
            Me.columnclasse_ind = MyBase.Columns("classe_ind")
            Me.columntipo_ind = MyBase.Columns("tipo_ind")
            Me.columnID_INDLN = MyBase.Columns("ID_INDLN")
            Me.columnid_indlnex = MyBase.Columns("id_indlnex")
            Me.columnarch_ex = MyBase.Columns("arch_ex")
            Me.columnnote_indln = MyBase.Columns("note_indln")
            Me.columndata_ind = MyBase.Columns("data_ind")
            Me.columndoc_pag = MyBase.Columns("doc_pag")
            Me.columndoc_ind = MyBase.Columns("doc_ind")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnpkey_sln = New Global.System.Data.DataColumn("pkey_sln", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpkey_sln)
            Me.columnpkey_indln = New Global.System.Data.DataColumn("pkey_indln", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpkey_indln)
            Me.columnclasse_ind = New Global.System.Data.DataColumn("classe_ind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclasse_ind)
            Me.columntipo_ind = New Global.System.Data.DataColumn("tipo_ind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipo_ind)
            Me.columnID_INDLN = New Global.System.Data.DataColumn("ID_INDLN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_INDLN)
            Me.columnid_indlnex = New Global.System.Data.DataColumn("id_indlnex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_indlnex)
            Me.columnarch_ex = New Global.System.Data.DataColumn("arch_ex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarch_ex)
            Me.columnnote_indln = New Global.System.Data.DataColumn("note_indln", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnote_indln)
            Me.columndata_ind = New Global.System.Data.DataColumn("data_ind", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata_ind)
            Me.columndoc_pag = New Global.System.Data.DataColumn("doc_pag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndoc_pag)
            Me.columndoc_ind = New Global.System.Data.DataColumn("doc_ind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndoc_ind)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnpkey_indln}, true))
            Me.columnpkey_indln.AllowDBNull = false
            Me.columnpkey_indln.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Indagini_LineariRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Indagini_LineariRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class Indagini_PuntualiDataTable
        Inherits Global.System.Data.TypedTableBase(Of Indagini_PuntualiRow)
        
        Private columnpkey_spu As Global.System.Data.DataColumn
        
        Private columnpkey_indpu As Global.System.Data.DataColumn
        
        Private columnclasse_ind As Global.System.Data.DataColumn
        
        Private columntipo_ind As Global.System.Data.DataColumn
        
        Private columnID_INDPU As Global.System.Data.DataColumn
        
        Private columnid_indpuex As Global.System.Data.DataColumn
        
        Private columnarch_ex As Global.System.Data.DataColumn
        
        Private columnnote_ind As Global.System.Data.DataColumn
        
        Private columnprof_top As Global.System.Data.DataColumn
        
        Private columnprof_bot As Global.System.Data.DataColumn
        
        Private columnspessore As Global.System.Data.DataColumn
        
        Private columnquota_slm_top As Global.System.Data.DataColumn
        
        Private columnquota_slm_bot As Global.System.Data.DataColumn
        
        Private columndata_ind As Global.System.Data.DataColumn
        
        Private columndoc_pag As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Indagini_Puntuali"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pkey_spuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpkey_spu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pkey_indpuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpkey_indpu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property classe_indColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclasse_ind
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tipo_indColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipo_ind
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ID_INDPUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_INDPU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_indpuexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_indpuex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property arch_exColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarch_ex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property note_indColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnote_ind
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property prof_topColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprof_top
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property prof_botColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprof_bot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property spessoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnspessore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property quota_slm_topColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnquota_slm_top
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property quota_slm_botColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnquota_slm_bot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property data_indColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndata_ind
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property doc_pagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndoc_pag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnpkey_spu = MyBase.Columns("pkey_spu")
            Me.columnpkey_indpu = MyBase.Columns("pkey_indpu")
            Me.columnclasse_ind = MyBase.Columns("classe_ind")
            Me.columntipo_ind = MyBase.Columns("tipo_ind")
            Me.columnID_INDPU = MyBase.Columns("ID_INDPU")
            Me.columnid_indpuex = MyBase.Columns("id_indpuex")
            Me.columnarch_ex = MyBase.Columns("arch_ex")
            Me.columnnote_ind = MyBase.Columns("note_ind")
            Me.columnprof_top = MyBase.Columns("prof_top")
            Me.columnprof_bot = MyBase.Columns("prof_bot")
            Me.columnspessore = MyBase.Columns("spessore")
            Me.columnquota_slm_top = MyBase.Columns("quota_slm_top")
            Me.columnquota_slm_bot = MyBase.Columns("quota_slm_bot")
            Me.columndata_ind = MyBase.Columns("data_ind")
            Me.columndoc_pag = MyBase.Columns("doc_pag")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnpkey_spu = New Global.System.Data.DataColumn("pkey_spu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpkey_spu)
            Me.columnpkey_indpu = New Global.System.Data.DataColumn("pkey_indpu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpkey_indpu)
            Me.columnclasse_ind = New Global.System.Data.DataColumn("classe_ind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclasse_ind)
            Me.columntipo_ind = New Global.System.Data.DataColumn("tipo_ind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipo_ind)
            Me.columnID_INDPU = New Global.System.Data.DataColumn("ID_INDPU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_INDPU)
            Me.columnid_indpuex = New Global.System.Data.DataColumn("id_indpuex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_indpuex)
            Me.columnarch_ex = New Global.System.Data.DataColumn("arch_ex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarch_ex)
            Me.columnnote_ind = New Global.System.Data.DataColumn("note_ind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnote_ind)
            Me.columnprof_top = New Global.System.Data.DataColumn("prof_top", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprof_top)
            Me.columnprof_bot = New Global.System.Data.DataColumn("prof_bot", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprof_bot)
            Me.columnspessore = New Global.System.Data.DataColumn("spessore", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnspessore)
            Me.columnquota_slm_top = New Global.System.Data.DataColumn("quota_slm_top", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnquota_slm_top)
            Me.columnquota_slm_bot = New Global.System.Data.DataColumn("quota_slm_bot", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnquota_slm_bot)
            Me.columndata_ind = New Global.System.Data.DataColumn("data_ind", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata_ind)
            Me.columndoc_pag = New Global.System.Data.DataColumn("doc_pag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndoc_pag)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnpkey_indpu}, true))
            Me.columnpkey_indpu.AllowDBNull = false
            Me.columnpkey_indpu.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Indagini_PuntualiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Indagini_PuntualiRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class Parametri_LineariDataTable
        Inherits Global.System.Data.TypedTableBase(Of Parametri_LineariRow)
        
        Private columnpkey_indln As Global.System.Data.DataColumn
        
        Private columnpkey_parln As Global.System.Data.DataColumn
        
        Private columntipo_parln As Global.System.Data.DataColumn
        
        Private columnID_PARLN As Global.System.Data.DataColumn
        
        Private columnvalore As Global.System.Data.DataColumn
        
        Private columnattend_mis As Global.System.Data.DataColumn
        
        Private columnnote_par As Global.System.Data.DataColumn
        
        Private columndata_par As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Parametri_Lineari"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pkey_indlnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpkey_indln
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pkey_parlnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpkey_parln
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tipo_parlnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipo_parln
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ID_PARLNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_PARLN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property valoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property attend_misColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnattend_mis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property note_parColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnote_par
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property data_parColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndata_par
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnpkey_indln = MyBase.Columns("pkey_indln")
            Me.columnpkey_parln = MyBase.Columns("pkey_parln")
            Me.columntipo_parln = MyBase.Columns("tipo_parln")
            Me.columnID_PARLN = MyBase.Columns("ID_PARLN")
            Me.columnvalore = MyBase.Columns("valore")
            Me.columnattend_mis = MyBase.Columns("attend_mis")
            Me.columnnote_par = MyBase.Columns("note_par")
            Me.columndata_par = MyBase.Columns("data_par")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnpkey_indln = New Global.System.Data.DataColumn("pkey_indln", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpkey_indln)
            Me.columnpkey_parln = New Global.System.Data.DataColumn("pkey_parln", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpkey_parln)
            Me.columntipo_parln = New Global.System.Data.DataColumn("tipo_parln", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipo_parln)
            Me.columnID_PARLN = New Global.System.Data.DataColumn("ID_PARLN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_PARLN)
            Me.columnvalore = New Global.System.Data.DataColumn("valore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalore)
            Me.columnattend_mis = New Global.System.Data.DataColumn("attend_mis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnattend_mis)
            Me.columnnote_par = New Global.System.Data.DataColumn("note_par", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnote_par)
            Me.columndata_par = New Global.System.Data.DataColumn("data_par", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata_par)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnpkey_parln}, true))
            Me.columnpkey_parln.AllowDBNull = false
            Me.columnpkey_parln.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Parametri_LineariRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Parametri_LineariRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class Parametri_PuntualiDataTable
        Inherits Global.System.Data.TypedTableBase(Of Parametri_PuntualiRow)
        
        Private columnpkey_indpu As Global.System.Data.DataColumn
        
        Private columnpkey_parpu As Global.System.Data.DataColumn
        
        Private columntipo_parpu As Global.System.Data.DataColumn
        
        Private columnID_PARPU As Global.System.Data.DataColumn
        
        Private columnprof_top As Global.System.Data.DataColumn
        
        Private columnprof_bot As Global.System.Data.DataColumn
        
        Private columnspessore As Global.System.Data.DataColumn
        
        Private columnquota_slm_top As Global.System.Data.DataColumn
        
        Private columnquota_slm_bot As Global.System.Data.DataColumn
        
        Private columnvalore As Global.System.Data.DataColumn
        
        Private columnattend_mis As Global.System.Data.DataColumn
        
        Private columntab_curve As Global.System.Data.DataColumn
        
        Private columnnote_par As Global.System.Data.DataColumn
        
        Private columndata_par As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Parametri_Puntuali"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pkey_indpuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpkey_indpu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pkey_parpuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpkey_parpu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tipo_parpuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipo_parpu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ID_PARPUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_PARPU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property prof_topColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprof_top
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property prof_botColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprof_bot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property spessoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnspessore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property quota_slm_topColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnquota_slm_top
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property quota_slm_botColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnquota_slm_bot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property valoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property attend_misColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnattend_mis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tab_curveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntab_curve
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property note_parColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnote_par
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property data_parColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndata_par
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnpkey_indpu = MyBase.Columns("pkey_indpu")
            Me.columnpkey_parpu = MyBase.Columns("pkey_parpu")
            Me.columntipo_parpu = MyBase.Columns("tipo_parpu")
            Me.columnID_PARPU = MyBase.Columns("ID_PARPU")
            Me.columnprof_top = MyBase.Columns("prof_top")
            Me.columnprof_bot = MyBase.Columns("prof_bot")
            Me.columnspessore = MyBase.Columns("spessore")
            Me.columnquota_slm_top = MyBase.Columns("quota_slm_top")
            Me.columnquota_slm_bot = MyBase.Columns("quota_slm_bot")
            Me.columnvalore = MyBase.Columns("valore")
            Me.columnattend_mis = MyBase.Columns("attend_mis")
            Me.columntab_curve = MyBase.Columns("tab_curve")
            Me.columnnote_par = MyBase.Columns("note_par")
            Me.columndata_par = MyBase.Columns("data_par")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnpkey_indpu = New Global.System.Data.DataColumn("pkey_indpu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpkey_indpu)
            Me.columnpkey_parpu = New Global.System.Data.DataColumn("pkey_parpu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpkey_parpu)
            Me.columntipo_parpu = New Global.System.Data.DataColumn("tipo_parpu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipo_parpu)
            Me.columnID_PARPU = New Global.System.Data.DataColumn("ID_PARPU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_PARPU)
            Me.columnprof_top = New Global.System.Data.DataColumn("prof_top", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprof_top)
            Me.columnprof_bot = New Global.System.Data.DataColumn("prof_bot", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprof_bot)
            Me.columnspessore = New Global.System.Data.DataColumn("spessore", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnspessore)
            Me.columnquota_slm_top = New Global.System.Data.DataColumn("quota_slm_top", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnquota_slm_top)
            Me.columnquota_slm_bot = New Global.System.Data.DataColumn("quota_slm_bot", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnquota_slm_bot)
            Me.columnvalore = New Global.System.Data.DataColumn("valore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalore)
            Me.columnattend_mis = New Global.System.Data.DataColumn("attend_mis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnattend_mis)
            Me.columntab_curve = New Global.System.Data.DataColumn("tab_curve", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntab_curve)
            Me.columnnote_par = New Global.System.Data.DataColumn("note_par", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnote_par)
            Me.columndata_par = New Global.System.Data.DataColumn("data_par", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata_par)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnpkey_parpu}, true))
            Me.columnpkey_parpu.AllowDBNull = false
            Me.columnpkey_parpu.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Parametri_PuntualiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Parametri_PuntualiRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class Sito_LineareDataTable
        Inherits Global.System.Data.TypedTableBase(Of Sito_LineareRow)
        
        Private columnpkey_sln As Global.System.Data.DataColumn
        
        Private columnubicazione_prov As Global.System.Data.DataColumn
        
        Private columnubicazione_com As Global.System.Data.DataColumn
        
        Private columnID_SLN As Global.System.Data.DataColumn
        
        Private columnAcoord_X As Global.System.Data.DataColumn
        
        Private columnAcoord_Y As Global.System.Data.DataColumn
        
        Private columnBcoord_X As Global.System.Data.DataColumn
        
        Private columnBcoord_Y As Global.System.Data.DataColumn
        
        Private columnmod_identcoord As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Sito_Lineare"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pkey_slnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpkey_sln
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ubicazione_provColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnubicazione_prov
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ubicazione_comColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnubicazione_com
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ID_SLNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_SLN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Acoord_XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcoord_X
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Acoord_YColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcoord_Y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Bcoord_XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBcoord_X
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Bcoord_YColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBcoord_Y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mod_identcoordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmod_identcoord
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnpkey_sln = MyBase.Columns("pkey_sln")
            Me.columnubicazione_prov = MyBase.Columns("ubicazione_prov")
            Me.columnubicazione_com = MyBase.Columns("ubicazione_com")
            Me.columnID_SLN = MyBase.Columns("ID_SLN")
            Me.columnAcoord_X = MyBase.Columns("Acoord_X")
            Me.columnAcoord_Y = MyBase.Columns("Acoord_Y")
            Me.columnBcoord_X = MyBase.Columns("Bcoord_X")
            Me.columnBcoord_Y = MyBase.Columns("Bcoord_Y")
            Me.columnmod_identcoord = MyBase.Columns("mod_identcoord")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnpkey_sln = New Global.System.Data.DataColumn("pkey_sln", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpkey_sln)
            Me.columnubicazione_prov = New Global.System.Data.DataColumn("ubicazione_prov", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnubicazione_prov)
            Me.columnubicazione_com = New Global.System.Data.DataColumn("ubicazione_com", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnubicazione_com)
            Me.columnID_SLN = New Global.System.Data.DataColumn("ID_SLN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_SLN)
            Me.columnAcoord_X = New Global.System.Data.DataColumn("Acoord_X", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcoord_X)
            Me.columnAcoord_Y = New Global.System.Data.DataColumn("Acoord_Y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcoord_Y)
            Me.columnBcoord_X = New Global.System.Data.DataColumn("Bcoord_X", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBcoord_X)
            Me.columnBcoord_Y = New Global.System.Data.DataColumn("Bcoord_Y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBcoord_Y)
            Me.columnmod_identcoord = New Global.System.Data.DataColumn("mod_identcoord", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmod_identcoord)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnpkey_sln}, true))
            Me.columnpkey_sln.AllowDBNull = false
            Me.columnpkey_sln.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Sito_LineareRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Sito_LineareRow)
        End Function
    End Class
    
End Class
