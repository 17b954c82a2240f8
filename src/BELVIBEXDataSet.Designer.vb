Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("BELVIBEXDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class BELVIBEXDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableTBL101 As TBL101DataTable
    
    Private tableTBL102 As TBL102DataTable
    
    Private tableTBL103 As TBL103DataTable
    
    Private tableTBL106 As TBL106DataTable
    
    Private tableTBL108 As TBL108DataTable
    
    Private tableTBL110 As TBL110DataTable
    
    Private tableTBL113 As TBL113DataTable
    
    Private tableContribuablesList As ContribuablesListDataTable
    
    Private tableTBL103_PERTYPE As TBL103_PERTYPEDataTable
    
    Private tableTBL101_D As TBL101_DDataTable
    
    Private tableTBL101_C As TBL101_CDataTable
    
    Private tableTBL105_LIB As TBL105_LIBDataTable
    
    Private tableTBL103_PERFIXE As TBL103_PERFIXEDataTable
    
    Private tableTBL103_IDTYPE As TBL103_IDTYPEDataTable
    
    Private tableTBL103_GRPDOS As TBL103_GRPDOSDataTable
    
    Private tableTBL000 As TBL000DataTable
    
    Private tableTBL103_ACTTYPE As TBL103_ACTTYPEDataTable
    
    Private tableTBL120 As TBL120DataTable
    
    Private tableTBL103_PROFIL As TBL103_PROFILDataTable
    
    Private tableTBL103_HOLTYPE As TBL103_HOLTYPEDataTable
    
    Private tableTBL105 As TBL105DataTable
    
    Private tableTBL114 As TBL114DataTable
    
    Private tableTBL116 As TBL116DataTable
    
    Private tableTBL001 As TBL001DataTable
    
    Private tableTBL103_IMPOTTAXE As TBL103_IMPOTTAXEDataTable
    
    Private tableTBL103_EXERCTYPE As TBL103_EXERCTYPEDataTable
    
    Private tableTBL116C1O As TBL116C1ODataTable
    
    Private tableTBL116C2O As TBL116C2ODataTable
    
    Private tableTBL116C3O As TBL116C3ODataTable
    
    Private tableTBL116C4O As TBL116C4ODataTable
    
    Private tableTBL116C9O As TBL116C9ODataTable
    
    Private tableTBL116C5O As TBL116C5ODataTable
    
    Private tableTBL116C1C As TBL116C1CDataTable
    
    Private tableTBL116C2C As TBL116C2CDataTable
    
    Private tableTBL116C3C As TBL116C3CDataTable
    
    Private tableTBL116C4C As TBL116C4CDataTable
    
    Private tableTBL116C9C As TBL116C9CDataTable
    
    Private tableTBL116C5C As TBL116C5CDataTable
    
    Private tableTBL110_CAPTION As TBL110_CAPTIONDataTable
    
    Private relationFK_TBL102_TBL103 As Global.System.Data.DataRelation
    
    Private relationFK_TBL105_TBL106 As Global.System.Data.DataRelation
    
    Private relationFK_TBL110_TBL113 As Global.System.Data.DataRelation
    
    Private relationFK_TBL110_TBL120 As Global.System.Data.DataRelation
    
    Private relationFK_TBL114_TBL116 As Global.System.Data.DataRelation
    
    Private relationFK_TBL110_TBL116 As Global.System.Data.DataRelation
    
    Private relationFK_TBL114_TBL116C1O As Global.System.Data.DataRelation
    
    Private relationFK_TBL114_TBL116C2O As Global.System.Data.DataRelation
    
    Private relationFK_TBL114_TBL116C3O As Global.System.Data.DataRelation
    
    Private relationFK_TBL114_TBL116C4O As Global.System.Data.DataRelation
    
    Private relationFK_TBL114_TBL116C9O As Global.System.Data.DataRelation
    
    Private relationFK_TBL114_TBL116C5O As Global.System.Data.DataRelation
    
    Private relationFK_TBL114_TBL116C1C As Global.System.Data.DataRelation
    
    Private relationFK_TBL114_TBL116C2C As Global.System.Data.DataRelation
    
    Private relationFK_TBL114_TBL116C3C As Global.System.Data.DataRelation
    
    Private relationFK_TBL114_TBL116C4C As Global.System.Data.DataRelation
    
    Private relationFK_TBL114_TBL116C9C As Global.System.Data.DataRelation
    
    Private relationFK_TBL114_TBL116C5C As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("TBL101")) Is Nothing) Then
                MyBase.Tables.Add(New TBL101DataTable(ds.Tables("TBL101")))
            End If
            If (Not (ds.Tables("TBL102")) Is Nothing) Then
                MyBase.Tables.Add(New TBL102DataTable(ds.Tables("TBL102")))
            End If
            If (Not (ds.Tables("TBL103")) Is Nothing) Then
                MyBase.Tables.Add(New TBL103DataTable(ds.Tables("TBL103")))
            End If
            If (Not (ds.Tables("TBL106")) Is Nothing) Then
                MyBase.Tables.Add(New TBL106DataTable(ds.Tables("TBL106")))
            End If
            If (Not (ds.Tables("TBL108")) Is Nothing) Then
                MyBase.Tables.Add(New TBL108DataTable(ds.Tables("TBL108")))
            End If
            If (Not (ds.Tables("TBL110")) Is Nothing) Then
                MyBase.Tables.Add(New TBL110DataTable(ds.Tables("TBL110")))
            End If
            If (Not (ds.Tables("TBL113")) Is Nothing) Then
                MyBase.Tables.Add(New TBL113DataTable(ds.Tables("TBL113")))
            End If
            If (Not (ds.Tables("ContribuablesList")) Is Nothing) Then
                MyBase.Tables.Add(New ContribuablesListDataTable(ds.Tables("ContribuablesList")))
            End If
            If (Not (ds.Tables("TBL103_PERTYPE")) Is Nothing) Then
                MyBase.Tables.Add(New TBL103_PERTYPEDataTable(ds.Tables("TBL103_PERTYPE")))
            End If
            If (Not (ds.Tables("TBL101_D")) Is Nothing) Then
                MyBase.Tables.Add(New TBL101_DDataTable(ds.Tables("TBL101_D")))
            End If
            If (Not (ds.Tables("TBL101_C")) Is Nothing) Then
                MyBase.Tables.Add(New TBL101_CDataTable(ds.Tables("TBL101_C")))
            End If
            If (Not (ds.Tables("TBL105_LIB")) Is Nothing) Then
                MyBase.Tables.Add(New TBL105_LIBDataTable(ds.Tables("TBL105_LIB")))
            End If
            If (Not (ds.Tables("TBL103_PERFIXE")) Is Nothing) Then
                MyBase.Tables.Add(New TBL103_PERFIXEDataTable(ds.Tables("TBL103_PERFIXE")))
            End If
            If (Not (ds.Tables("TBL103_IDTYPE")) Is Nothing) Then
                MyBase.Tables.Add(New TBL103_IDTYPEDataTable(ds.Tables("TBL103_IDTYPE")))
            End If
            If (Not (ds.Tables("TBL103_GRPDOS")) Is Nothing) Then
                MyBase.Tables.Add(New TBL103_GRPDOSDataTable(ds.Tables("TBL103_GRPDOS")))
            End If
            If (Not (ds.Tables("TBL000")) Is Nothing) Then
                MyBase.Tables.Add(New TBL000DataTable(ds.Tables("TBL000")))
            End If
            If (Not (ds.Tables("TBL103_ACTTYPE")) Is Nothing) Then
                MyBase.Tables.Add(New TBL103_ACTTYPEDataTable(ds.Tables("TBL103_ACTTYPE")))
            End If
            If (Not (ds.Tables("TBL120")) Is Nothing) Then
                MyBase.Tables.Add(New TBL120DataTable(ds.Tables("TBL120")))
            End If
            If (Not (ds.Tables("TBL103_PROFIL")) Is Nothing) Then
                MyBase.Tables.Add(New TBL103_PROFILDataTable(ds.Tables("TBL103_PROFIL")))
            End If
            If (Not (ds.Tables("TBL103_HOLTYPE")) Is Nothing) Then
                MyBase.Tables.Add(New TBL103_HOLTYPEDataTable(ds.Tables("TBL103_HOLTYPE")))
            End If
            If (Not (ds.Tables("TBL105")) Is Nothing) Then
                MyBase.Tables.Add(New TBL105DataTable(ds.Tables("TBL105")))
            End If
            If (Not (ds.Tables("TBL114")) Is Nothing) Then
                MyBase.Tables.Add(New TBL114DataTable(ds.Tables("TBL114")))
            End If
            If (Not (ds.Tables("TBL116")) Is Nothing) Then
                MyBase.Tables.Add(New TBL116DataTable(ds.Tables("TBL116")))
            End If
            If (Not (ds.Tables("TBL001")) Is Nothing) Then
                MyBase.Tables.Add(New TBL001DataTable(ds.Tables("TBL001")))
            End If
            If (Not (ds.Tables("TBL103_IMPOTTAXE")) Is Nothing) Then
                MyBase.Tables.Add(New TBL103_IMPOTTAXEDataTable(ds.Tables("TBL103_IMPOTTAXE")))
            End If
            If (Not (ds.Tables("TBL103_EXERCTYPE")) Is Nothing) Then
                MyBase.Tables.Add(New TBL103_EXERCTYPEDataTable(ds.Tables("TBL103_EXERCTYPE")))
            End If
            If (Not (ds.Tables("TBL116C1O")) Is Nothing) Then
                MyBase.Tables.Add(New TBL116C1ODataTable(ds.Tables("TBL116C1O")))
            End If
            If (Not (ds.Tables("TBL116C2O")) Is Nothing) Then
                MyBase.Tables.Add(New TBL116C2ODataTable(ds.Tables("TBL116C2O")))
            End If
            If (Not (ds.Tables("TBL116C3O")) Is Nothing) Then
                MyBase.Tables.Add(New TBL116C3ODataTable(ds.Tables("TBL116C3O")))
            End If
            If (Not (ds.Tables("TBL116C4O")) Is Nothing) Then
                MyBase.Tables.Add(New TBL116C4ODataTable(ds.Tables("TBL116C4O")))
            End If
            If (Not (ds.Tables("TBL116C9O")) Is Nothing) Then
                MyBase.Tables.Add(New TBL116C9ODataTable(ds.Tables("TBL116C9O")))
            End If
            If (Not (ds.Tables("TBL116C5O")) Is Nothing) Then
                MyBase.Tables.Add(New TBL116C5ODataTable(ds.Tables("TBL116C5O")))
            End If
            If (Not (ds.Tables("TBL116C1C")) Is Nothing) Then
                MyBase.Tables.Add(New TBL116C1CDataTable(ds.Tables("TBL116C1C")))
            End If
            If (Not (ds.Tables("TBL116C2C")) Is Nothing) Then
                MyBase.Tables.Add(New TBL116C2CDataTable(ds.Tables("TBL116C2C")))
            End If
            If (Not (ds.Tables("TBL116C3C")) Is Nothing) Then
                MyBase.Tables.Add(New TBL116C3CDataTable(ds.Tables("TBL116C3C")))
            End If
            If (Not (ds.Tables("TBL116C4C")) Is Nothing) Then
                MyBase.Tables.Add(New TBL116C4CDataTable(ds.Tables("TBL116C4C")))
            End If
            If (Not (ds.Tables("TBL116C9C")) Is Nothing) Then
                MyBase.Tables.Add(New TBL116C9CDataTable(ds.Tables("TBL116C9C")))
            End If
            If (Not (ds.Tables("TBL116C5C")) Is Nothing) Then
                MyBase.Tables.Add(New TBL116C5CDataTable(ds.Tables("TBL116C5C")))
            End If
            If (Not (ds.Tables("TBL110_CAPTION")) Is Nothing) Then
                MyBase.Tables.Add(New TBL110_CAPTIONDataTable(ds.Tables("TBL110_CAPTION")))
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
    Public ReadOnly Property TBL101() As TBL101DataTable
        Get
            Return Me.tableTBL101
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL102() As TBL102DataTable
        Get
            Return Me.tableTBL102
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL103() As TBL103DataTable
        Get
            Return Me.tableTBL103
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL106() As TBL106DataTable
        Get
            Return Me.tableTBL106
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL108() As TBL108DataTable
        Get
            Return Me.tableTBL108
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL110() As TBL110DataTable
        Get
            Return Me.tableTBL110
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL113() As TBL113DataTable
        Get
            Return Me.tableTBL113
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ContribuablesList() As ContribuablesListDataTable
        Get
            Return Me.tableContribuablesList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL103_PERTYPE() As TBL103_PERTYPEDataTable
        Get
            Return Me.tableTBL103_PERTYPE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL101_D() As TBL101_DDataTable
        Get
            Return Me.tableTBL101_D
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL101_C() As TBL101_CDataTable
        Get
            Return Me.tableTBL101_C
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL105_LIB() As TBL105_LIBDataTable
        Get
            Return Me.tableTBL105_LIB
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL103_PERFIXE() As TBL103_PERFIXEDataTable
        Get
            Return Me.tableTBL103_PERFIXE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL103_IDTYPE() As TBL103_IDTYPEDataTable
        Get
            Return Me.tableTBL103_IDTYPE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL103_GRPDOS() As TBL103_GRPDOSDataTable
        Get
            Return Me.tableTBL103_GRPDOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL000() As TBL000DataTable
        Get
            Return Me.tableTBL000
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL103_ACTTYPE() As TBL103_ACTTYPEDataTable
        Get
            Return Me.tableTBL103_ACTTYPE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL120() As TBL120DataTable
        Get
            Return Me.tableTBL120
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL103_PROFIL() As TBL103_PROFILDataTable
        Get
            Return Me.tableTBL103_PROFIL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL103_HOLTYPE() As TBL103_HOLTYPEDataTable
        Get
            Return Me.tableTBL103_HOLTYPE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL105() As TBL105DataTable
        Get
            Return Me.tableTBL105
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL114() As TBL114DataTable
        Get
            Return Me.tableTBL114
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL116() As TBL116DataTable
        Get
            Return Me.tableTBL116
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL001() As TBL001DataTable
        Get
            Return Me.tableTBL001
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL103_IMPOTTAXE() As TBL103_IMPOTTAXEDataTable
        Get
            Return Me.tableTBL103_IMPOTTAXE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL103_EXERCTYPE() As TBL103_EXERCTYPEDataTable
        Get
            Return Me.tableTBL103_EXERCTYPE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL116C1O() As TBL116C1ODataTable
        Get
            Return Me.tableTBL116C1O
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL116C2O() As TBL116C2ODataTable
        Get
            Return Me.tableTBL116C2O
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL116C3O() As TBL116C3ODataTable
        Get
            Return Me.tableTBL116C3O
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL116C4O() As TBL116C4ODataTable
        Get
            Return Me.tableTBL116C4O
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL116C9O() As TBL116C9ODataTable
        Get
            Return Me.tableTBL116C9O
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL116C5O() As TBL116C5ODataTable
        Get
            Return Me.tableTBL116C5O
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL116C1C() As TBL116C1CDataTable
        Get
            Return Me.tableTBL116C1C
        End Get
    End Property
    
End Class
