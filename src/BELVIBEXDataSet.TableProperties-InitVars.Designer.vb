Partial Public Class BELVIBEXDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL116C2C() As TBL116C2CDataTable
        Get
            Return Me.tableTBL116C2C
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL116C3C() As TBL116C3CDataTable
        Get
            Return Me.tableTBL116C3C
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL116C4C() As TBL116C4CDataTable
        Get
            Return Me.tableTBL116C4C
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL116C9C() As TBL116C9CDataTable
        Get
            Return Me.tableTBL116C9C
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL116C5C() As TBL116C5CDataTable
        Get
            Return Me.tableTBL116C5C
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBL110_CAPTION() As TBL110_CAPTIONDataTable
        Get
            Return Me.tableTBL110_CAPTION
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
        Dim cln As BELVIBEXDataSet = CType(MyBase.Clone, BELVIBEXDataSet)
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
        Me.InitVars(True)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTBL101 = CType(MyBase.Tables("TBL101"),TBL101DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBL101) Is Nothing) Then
                Me.tableTBL101.InitVars
            End If
        End If
        Me.tableTBL102 = CType(MyBase.Tables("TBL102"),TBL102DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBL102) Is Nothing) Then
                Me.tableTBL102.InitVars
            End If
        End If
        Me.tableTBL103 = CType(MyBase.Tables("TBL103"),TBL103DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBL103) Is Nothing) Then
                Me.tableTBL103.InitVars
            End If
        End If
        Me.tableTBL106 = CType(MyBase.Tables("TBL106"),TBL106DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBL106) Is Nothing) Then
                Me.tableTBL106.InitVars
            End If
        End If
        Me.tableTBL108 = CType(MyBase.Tables("TBL108"),TBL108DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBL108) Is Nothing) Then
                Me.tableTBL108.InitVars
            End If
        End If
        Me.tableTBL110 = CType(MyBase.Tables("TBL110"),TBL110DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBL110) Is Nothing) Then
                Me.tableTBL110.InitVars
            End If
        End If
        Me.tableTBL113 = CType(MyBase.Tables("TBL113"),TBL113DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBL113) Is Nothing) Then
                Me.tableTBL113.InitVars
            End If
        End If
        Me.tableContribuablesList = CType(MyBase.Tables("ContribuablesList"),ContribuablesListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContribuablesList) Is Nothing) Then
                Me.tableContribuablesList.InitVars
            End If
        End If
        Me.tableTBL103_PERTYPE = CType(MyBase.Tables("TBL103_PERTYPE"),TBL103_PERTYPEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBL103_PERTYPE) Is Nothing) Then
                Me.tableTBL103_PERTYPE.InitVars
            End If
        End If
        Me.tableTBL101_D = CType(MyBase.Tables("TBL101_D"),TBL101_DDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBL101_D) Is Nothing) Then
                Me.tableTBL101_D.InitVars
            End If
        End If
        Me.tableTBL101_C = CType(MyBase.Tables("TBL101_C"),TBL101_CDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBL101_C) Is Nothing) Then
                Me.tableTBL101_C.InitVars
            End If
        End If
        Me.tableTBL105_LIB = CType(MyBase.Tables("TBL105_LIB"),TBL105_LIBDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBL105_LIB) Is Nothing) Then
                Me.tableTBL105_LIB.InitVars
            End If
        End If
        Me.tableTBL103_PERFIXE = CType(MyBase.Tables("TBL103_PERFIXE"),TBL103_PERFIXEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBL103_PERFIXE) Is Nothing) Then
                Me.tableTBL103_PERFIXE.InitVars
            End If
        End If
        Me.tableTBL103_IDTYPE = CType(MyBase.Tables("TBL103_IDTYPE"),TBL103_IDTYPEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBL103_IDTYPE) Is Nothing) Then
                Me.tableTBL103_IDTYPE.InitVars
            End If
        End If
        Me.tableTBL103_GRPDOS = CType(MyBase.Tables("TBL103_GRPDOS"),TBL103_GRPDOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBL103_GRPDOS) Is Nothing) Then
                Me.tableTBL103_GRPDOS.InitVars
            End If
        End If
        Me.tableTBL000 = CType(MyBase.Tables("TBL000"),TBL000DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBL000) Is Nothing) Then
                Me.tableTBL000.InitVars
            End If
        End If
        Me.tableTBL103_ACTTYPE = CType(MyBase.Tables("TBL103_ACTTYPE"),TBL103_ACTTYPEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBL103_ACTTYPE) Is Nothing) Then
                Me.tableTBL103_ACTTYPE.InitVars
            End If
        End If
        Me.tableTBL120 = CType(MyBase.Tables("TBL120"),TBL120DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBL120) Is Nothing) Then
                Me.tableTBL120.InitVars
            End If
        End If
        Me.tableTBL103_PROFIL = CType(MyBase.Tables("TBL103_PROFIL"),TBL103_PROFILDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBL103_PROFIL) Is Nothing) Then
                Me.tableTBL103_PROFIL.InitVars
            End If
        End If
        Me.tableTBL103_HOLTYPE = CType(MyBase.Tables("TBL103_HOLTYPE"),TBL103_HOLTYPEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBL103_HOLTYPE) Is Nothing) Then
                Me.tableTBL103_HOLTYPE.InitVars
            End If
        End If
        Me.tableTBL105 = CType(MyBase.Tables("TBL105"),TBL105DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBL105) Is Nothing) Then
                Me.tableTBL105.InitVars
            End If
        End If
        Me.tableTBL114 = CType(MyBase.Tables("TBL114"),TBL114DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBL114) Is Nothing) Then
                Me.tableTBL114.InitVars
            End If
        End If
        Me.tableTBL116 = CType(MyBase.Tables("TBL116"),TBL116DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBL116) Is Nothing) Then
                Me.tableTBL116.InitVars
            End If
        End If
        Me.tableTBL001 = CType(MyBase.Tables("TBL001"),TBL001DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBL001) Is Nothing) Then
                Me.tableTBL001.InitVars
            End If
        End If
        Me.tableTBL103_IMPOTTAXE = CType(MyBase.Tables("TBL103_IMPOTTAXE"),TBL103_IMPOTTAXEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBL103_IMPOTTAXE) Is Nothing) Then
                Me.tableTBL103_IMPOTTAXE.InitVars
            End If
        End If
        Me.tableTBL103_EXERCTYPE = CType(MyBase.Tables("TBL103_EXERCTYPE"),TBL103_EXERCTYPEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBL103_EXERCTYPE) Is Nothing) Then
                Me.tableTBL103_EXERCTYPE.InitVars
            End If
        End If
        Me.tableTBL116C1O = CType(MyBase.Tables("TBL116C1O"),TBL116C1ODataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBL116C1O) Is Nothing) Then
                Me.tableTBL116C1O.InitVars
            End If
        End If
        Me.tableTBL116C2O = CType(MyBase.Tables("TBL116C2O"),TBL116C2ODataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBL116C2O) Is Nothing) Then
                Me.tableTBL116C2O.InitVars
            End If
        End If
        Me.tableTBL116C3O = CType(MyBase.Tables("TBL116C3O"),TBL116C3ODataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBL116C3O) Is Nothing) Then
                Me.tableTBL116C3O.InitVars
            End If
        End If
        Me.tableTBL116C4O = CType(MyBase.Tables("TBL116C4O"),TBL116C4ODataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBL116C4O) Is Nothing) Then
                Me.tableTBL116C4O.InitVars
            End If
        End If
        Me.tableTBL116C9O = CType(MyBase.Tables("TBL116C9O"),TBL116C9ODataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBL116C9O) Is Nothing) Then
                Me.tableTBL116C9O.InitVars
            End If
        End If
        Me.tableTBL116C5O = CType(MyBase.Tables("TBL116C5O"),TBL116C5ODataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBL116C5O) Is Nothing) Then
                Me.tableTBL116C5O.InitVars
            End If
        End If
        Me.tableTBL116C1C = CType(MyBase.Tables("TBL116C1C"),TBL116C1CDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBL116C1C) Is Nothing) Then
                Me.tableTBL116C1C.InitVars
            End If
        End If
        Me.tableTBL116C2C = CType(MyBase.Tables("TBL116C2C"),TBL116C2CDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBL116C2C) Is Nothing) Then
                Me.tableTBL116C2C.InitVars
            End If
        End If
        Me.tableTBL116C3C = CType(MyBase.Tables("TBL116C3C"),TBL116C3CDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBL116C3C) Is Nothing) Then
                Me.tableTBL116C3C.InitVars
            End If
        End If
        Me.tableTBL116C4C = CType(MyBase.Tables("TBL116C4C"),TBL116C4CDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBL116C4C) Is Nothing) Then
                Me.tableTBL116C4C.InitVars
            End If
        End If
        Me.tableTBL116C9C = CType(MyBase.Tables("TBL116C9C"),TBL116C9CDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBL116C9C) Is Nothing) Then
                Me.tableTBL116C9C.InitVars
            End If
        End If
        Me.tableTBL116C5C = CType(MyBase.Tables("TBL116C5C"),TBL116C5CDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBL116C5C) Is Nothing) Then
                Me.tableTBL116C5C.InitVars
            End If
        End If
        Me.tableTBL110_CAPTION = CType(MyBase.Tables("TBL110_CAPTION"),TBL110_CAPTIONDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBL110_CAPTION) Is Nothing) Then
                Me.tableTBL110_CAPTION.InitVars
            End If
        End If
        Me.relationFK_TBL102_TBL103 = Me.Relations("FK_TBL102_TBL103")
        Me.relationFK_TBL105_TBL106 = Me.Relations("FK_TBL105_TBL106")
        Me.relationFK_TBL110_TBL113 = Me.Relations("FK_TBL110_TBL113")
        Me.relationFK_TBL110_TBL120 = Me.Relations("FK_TBL110_TBL120")
        Me.relationFK_TBL114_TBL116 = Me.Relations("FK_TBL114_TBL116")
        Me.relationFK_TBL110_TBL116 = Me.Relations("FK_TBL110_TBL116")
        Me.relationFK_TBL114_TBL116C1O = Me.Relations("FK_TBL114_TBL116C1O")
        Me.relationFK_TBL114_TBL116C2O = Me.Relations("FK_TBL114_TBL116C2O")
        Me.relationFK_TBL114_TBL116C3O = Me.Relations("FK_TBL114_TBL116C3O")
        Me.relationFK_TBL114_TBL116C4O = Me.Relations("FK_TBL114_TBL116C4O")
        Me.relationFK_TBL114_TBL116C9O = Me.Relations("FK_TBL114_TBL116C9O")
        Me.relationFK_TBL114_TBL116C5O = Me.Relations("FK_TBL114_TBL116C5O")
        Me.relationFK_TBL114_TBL116C1C = Me.Relations("FK_TBL114_TBL116C1C")
        Me.relationFK_TBL114_TBL116C2C = Me.Relations("FK_TBL114_TBL116C2C")
        Me.relationFK_TBL114_TBL116C3C = Me.Relations("FK_TBL114_TBL116C3C")
        Me.relationFK_TBL114_TBL116C4C = Me.Relations("FK_TBL114_TBL116C4C")
        Me.relationFK_TBL114_TBL116C9C = Me.Relations("FK_TBL114_TBL116C9C")
        Me.relationFK_TBL114_TBL116C5C = Me.Relations("FK_TBL114_TBL116C5C")
    End Sub
    
End Class
