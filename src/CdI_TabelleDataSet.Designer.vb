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
    
End Class
