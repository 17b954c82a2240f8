Partial Public Class BELVIBEXDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "BELVIBEXDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/BELVIBEXDataSet.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTBL101 = New TBL101DataTable()
        MyBase.Tables.Add(Me.tableTBL101)
        Me.tableTBL102 = New TBL102DataTable()
        MyBase.Tables.Add(Me.tableTBL102)
        Me.tableTBL103 = New TBL103DataTable()
        MyBase.Tables.Add(Me.tableTBL103)
        Me.tableTBL106 = New TBL106DataTable()
        MyBase.Tables.Add(Me.tableTBL106)
        Me.tableTBL108 = New TBL108DataTable()
        MyBase.Tables.Add(Me.tableTBL108)
        Me.tableTBL110 = New TBL110DataTable()
        MyBase.Tables.Add(Me.tableTBL110)
        Me.tableTBL113 = New TBL113DataTable()
        MyBase.Tables.Add(Me.tableTBL113)
        Me.tableContribuablesList = New ContribuablesListDataTable()
        MyBase.Tables.Add(Me.tableContribuablesList)
        Me.tableTBL103_PERTYPE = New TBL103_PERTYPEDataTable()
        MyBase.Tables.Add(Me.tableTBL103_PERTYPE)
        Me.tableTBL101_D = New TBL101_DDataTable()
        MyBase.Tables.Add(Me.tableTBL101_D)
        Me.tableTBL101_C = New TBL101_CDataTable()
        MyBase.Tables.Add(Me.tableTBL101_C)
        Me.tableTBL105_LIB = New TBL105_LIBDataTable()
        MyBase.Tables.Add(Me.tableTBL105_LIB)
        Me.tableTBL103_PERFIXE = New TBL103_PERFIXEDataTable()
        MyBase.Tables.Add(Me.tableTBL103_PERFIXE)
        Me.tableTBL103_IDTYPE = New TBL103_IDTYPEDataTable()
        MyBase.Tables.Add(Me.tableTBL103_IDTYPE)
        Me.tableTBL103_GRPDOS = New TBL103_GRPDOSDataTable()
        MyBase.Tables.Add(Me.tableTBL103_GRPDOS)
        Me.tableTBL000 = New TBL000DataTable()
        MyBase.Tables.Add(Me.tableTBL000)
        Me.tableTBL103_ACTTYPE = New TBL103_ACTTYPEDataTable()
        MyBase.Tables.Add(Me.tableTBL103_ACTTYPE)
        Me.tableTBL120 = New TBL120DataTable()
        MyBase.Tables.Add(Me.tableTBL120)
        Me.tableTBL103_PROFIL = New TBL103_PROFILDataTable()
        MyBase.Tables.Add(Me.tableTBL103_PROFIL)
        Me.tableTBL103_HOLTYPE = New TBL103_HOLTYPEDataTable()
        MyBase.Tables.Add(Me.tableTBL103_HOLTYPE)
        Me.tableTBL105 = New TBL105DataTable()
        MyBase.Tables.Add(Me.tableTBL105)
        Me.tableTBL114 = New TBL114DataTable()
        MyBase.Tables.Add(Me.tableTBL114)
        Me.tableTBL116 = New TBL116DataTable()
        MyBase.Tables.Add(Me.tableTBL116)
        Me.tableTBL001 = New TBL001DataTable()
        MyBase.Tables.Add(Me.tableTBL001)
        Me.tableTBL103_IMPOTTAXE = New TBL103_IMPOTTAXEDataTable()
        MyBase.Tables.Add(Me.tableTBL103_IMPOTTAXE)
        Me.tableTBL103_EXERCTYPE = New TBL103_EXERCTYPEDataTable()
        MyBase.Tables.Add(Me.tableTBL103_EXERCTYPE)
        Me.tableTBL116C1O = New TBL116C1ODataTable()
        MyBase.Tables.Add(Me.tableTBL116C1O)
        Me.tableTBL116C2O = New TBL116C2ODataTable()
        MyBase.Tables.Add(Me.tableTBL116C2O)
        Me.tableTBL116C3O = New TBL116C3ODataTable()
        MyBase.Tables.Add(Me.tableTBL116C3O)
        Me.tableTBL116C4O = New TBL116C4ODataTable()
        MyBase.Tables.Add(Me.tableTBL116C4O)
        Me.tableTBL116C9O = New TBL116C9ODataTable()
        MyBase.Tables.Add(Me.tableTBL116C9O)
        Me.tableTBL116C5O = New TBL116C5ODataTable()
        MyBase.Tables.Add(Me.tableTBL116C5O)
        Me.tableTBL116C1C = New TBL116C1CDataTable()
        MyBase.Tables.Add(Me.tableTBL116C1C)
        Me.tableTBL116C2C = New TBL116C2CDataTable()
        MyBase.Tables.Add(Me.tableTBL116C2C)
        Me.tableTBL116C3C = New TBL116C3CDataTable()
        MyBase.Tables.Add(Me.tableTBL116C3C)
        Me.tableTBL116C4C = New TBL116C4CDataTable()
        MyBase.Tables.Add(Me.tableTBL116C4C)
        Me.tableTBL116C9C = New TBL116C9CDataTable()
        MyBase.Tables.Add(Me.tableTBL116C9C)
        Me.tableTBL116C5C = New TBL116C5CDataTable()
        MyBase.Tables.Add(Me.tableTBL116C5C)
        Me.tableTBL110_CAPTION = New TBL110_CAPTIONDataTable()
        MyBase.Tables.Add(Me.tableTBL110_CAPTION)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_TBL102_TBL103", New Global.System.Data.DataColumn() {Me.tableTBL102.TBL102FLD001Column}, New Global.System.Data.DataColumn() {Me.tableTBL103.TBL103FLD001Column})
        Me.tableTBL103.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_TBL105_TBL106", New Global.System.Data.DataColumn() {Me.tableTBL105.TBL105FLD001Column}, New Global.System.Data.DataColumn() {Me.tableTBL106.TBL106FLD001Column})
        Me.tableTBL106.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_TBL110_TBL113", New Global.System.Data.DataColumn() {Me.tableTBL110.TBL110FLD001Column}, New Global.System.Data.DataColumn() {Me.tableTBL113.TBL113FLD001Column})
        Me.tableTBL113.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_TBL110_TBL120", New Global.System.Data.DataColumn() {Me.tableTBL110.TBL110FLD001Column}, New Global.System.Data.DataColumn() {Me.tableTBL120.TBL120FLD001Column})
        Me.tableTBL120.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_TBL114_TBL116", New Global.System.Data.DataColumn() {Me.tableTBL114.TBL114FLD001Column}, New Global.System.Data.DataColumn() {Me.tableTBL116.TBL116FLD002Column})
        Me.tableTBL116.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_TBL110_TBL116", New Global.System.Data.DataColumn() {Me.tableTBL110.TBL110FLD001Column}, New Global.System.Data.DataColumn() {Me.tableTBL116.TBL116FLD001Column})
        Me.tableTBL116.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_TBL114_TBL116C1O", New Global.System.Data.DataColumn() {Me.tableTBL114.TBL114FLD001Column}, New Global.System.Data.DataColumn() {Me.tableTBL116C1O.TBL116FLD002Column})
        Me.tableTBL116C1O.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_TBL114_TBL116C2O", New Global.System.Data.DataColumn() {Me.tableTBL114.TBL114FLD001Column}, New Global.System.Data.DataColumn() {Me.tableTBL116C2O.TBL116FLD002Column})
        Me.tableTBL116C2O.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_TBL114_TBL116C3O", New Global.System.Data.DataColumn() {Me.tableTBL114.TBL114FLD001Column}, New Global.System.Data.DataColumn() {Me.tableTBL116C3O.TBL116FLD002Column})
        Me.tableTBL116C3O.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_TBL114_TBL116C4O", New Global.System.Data.DataColumn() {Me.tableTBL114.TBL114FLD001Column}, New Global.System.Data.DataColumn() {Me.tableTBL116C4O.TBL116FLD002Column})
        Me.tableTBL116C4O.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_TBL114_TBL116C9O", New Global.System.Data.DataColumn() {Me.tableTBL114.TBL114FLD001Column}, New Global.System.Data.DataColumn() {Me.tableTBL116C9O.TBL116FLD002Column})
        Me.tableTBL116C9O.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_TBL114_TBL116C5O", New Global.System.Data.DataColumn() {Me.tableTBL114.TBL114FLD001Column}, New Global.System.Data.DataColumn() {Me.tableTBL116C5O.TBL116FLD002Column})
        Me.tableTBL116C5O.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_TBL114_TBL116C1C", New Global.System.Data.DataColumn() {Me.tableTBL114.TBL114FLD001Column}, New Global.System.Data.DataColumn() {Me.tableTBL116C1C.TBL116FLD002Column})
        Me.tableTBL116C1C.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_TBL114_TBL116C2C", New Global.System.Data.DataColumn() {Me.tableTBL114.TBL114FLD001Column}, New Global.System.Data.DataColumn() {Me.tableTBL116C2C.TBL116FLD002Column})
        Me.tableTBL116C2C.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_TBL114_TBL116C3C", New Global.System.Data.DataColumn() {Me.tableTBL114.TBL114FLD001Column}, New Global.System.Data.DataColumn() {Me.tableTBL116C3C.TBL116FLD002Column})
        Me.tableTBL116C3C.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_TBL114_TBL116C4C", New Global.System.Data.DataColumn() {Me.tableTBL114.TBL114FLD001Column}, New Global.System.Data.DataColumn() {Me.tableTBL116C4C.TBL116FLD002Column})
        Me.tableTBL116C4C.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_TBL114_TBL116C9C", New Global.System.Data.DataColumn() {Me.tableTBL114.TBL114FLD001Column}, New Global.System.Data.DataColumn() {Me.tableTBL116C9C.TBL116FLD002Column})
        Me.tableTBL116C9C.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_TBL114_TBL116C5C", New Global.System.Data.DataColumn() {Me.tableTBL114.TBL114FLD001Column}, New Global.System.Data.DataColumn() {Me.tableTBL116C5C.TBL116FLD002Column})
        Me.tableTBL116C5C.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_TBL102_TBL103 = New Global.System.Data.DataRelation("FK_TBL102_TBL103", New Global.System.Data.DataColumn() {Me.tableTBL102.TBL102FLD001Column}, New Global.System.Data.DataColumn() {Me.tableTBL103.TBL103FLD001Column}, False)
        Me.Relations.Add(Me.relationFK_TBL102_TBL103)
        Me.relationFK_TBL105_TBL106 = New Global.System.Data.DataRelation("FK_TBL105_TBL106", New Global.System.Data.DataColumn() {Me.tableTBL105.TBL105FLD001Column}, New Global.System.Data.DataColumn() {Me.tableTBL106.TBL106FLD001Column}, False)
        Me.Relations.Add(Me.relationFK_TBL105_TBL106)
        Me.relationFK_TBL110_TBL113 = New Global.System.Data.DataRelation("FK_TBL110_TBL113", New Global.System.Data.DataColumn() {Me.tableTBL110.TBL110FLD001Column}, New Global.System.Data.DataColumn() {Me.tableTBL113.TBL113FLD001Column}, False)
        Me.Relations.Add(Me.relationFK_TBL110_TBL113)
        Me.relationFK_TBL110_TBL120 = New Global.System.Data.DataRelation("FK_TBL110_TBL120", New Global.System.Data.DataColumn() {Me.tableTBL110.TBL110FLD001Column}, New Global.System.Data.DataColumn() {Me.tableTBL120.TBL120FLD001Column}, False)
        Me.Relations.Add(Me.relationFK_TBL110_TBL120)
        Me.relationFK_TBL114_TBL116 = New Global.System.Data.DataRelation("FK_TBL114_TBL116", New Global.System.Data.DataColumn() {Me.tableTBL114.TBL114FLD001Column}, New Global.System.Data.DataColumn() {Me.tableTBL116.TBL116FLD002Column}, False)
        Me.Relations.Add(Me.relationFK_TBL114_TBL116)
        Me.relationFK_TBL110_TBL116 = New Global.System.Data.DataRelation("FK_TBL110_TBL116", New Global.System.Data.DataColumn() {Me.tableTBL110.TBL110FLD001Column}, New Global.System.Data.DataColumn() {Me.tableTBL116.TBL116FLD001Column}, False)
        Me.Relations.Add(Me.relationFK_TBL110_TBL116)
        Me.relationFK_TBL114_TBL116C1O = New Global.System.Data.DataRelation("FK_TBL114_TBL116C1O", New Global.System.Data.DataColumn() {Me.tableTBL114.TBL114FLD001Column}, New Global.System.Data.DataColumn() {Me.tableTBL116C1O.TBL116FLD002Column}, False)
        Me.Relations.Add(Me.relationFK_TBL114_TBL116C1O)
        Me.relationFK_TBL114_TBL116C2O = New Global.System.Data.DataRelation("FK_TBL114_TBL116C2O", New Global.System.Data.DataColumn() {Me.tableTBL114.TBL114FLD001Column}, New Global.System.Data.DataColumn() {Me.tableTBL116C2O.TBL116FLD002Column}, False)
        Me.Relations.Add(Me.relationFK_TBL114_TBL116C2O)
        Me.relationFK_TBL114_TBL116C3O = New Global.System.Data.DataRelation("FK_TBL114_TBL116C3O", New Global.System.Data.DataColumn() {Me.tableTBL114.TBL114FLD001Column}, New Global.System.Data.DataColumn() {Me.tableTBL116C3O.TBL116FLD002Column}, False)
        Me.Relations.Add(Me.relationFK_TBL114_TBL116C3O)
        Me.relationFK_TBL114_TBL116C4O = New Global.System.Data.DataRelation("FK_TBL114_TBL116C4O", New Global.System.Data.DataColumn() {Me.tableTBL114.TBL114FLD001Column}, New Global.System.Data.DataColumn() {Me.tableTBL116C4O.TBL116FLD002Column}, False)
        Me.Relations.Add(Me.relationFK_TBL114_TBL116C4O)
        Me.relationFK_TBL114_TBL116C9O = New Global.System.Data.DataRelation("FK_TBL114_TBL116C9O", New Global.System.Data.DataColumn() {Me.tableTBL114.TBL114FLD001Column}, New Global.System.Data.DataColumn() {Me.tableTBL116C9O.TBL116FLD002Column}, False)
        Me.Relations.Add(Me.relationFK_TBL114_TBL116C9O)
        Me.relationFK_TBL114_TBL116C5O = New Global.System.Data.DataRelation("FK_TBL114_TBL116C5O", New Global.System.Data.DataColumn() {Me.tableTBL114.TBL114FLD001Column}, New Global.System.Data.DataColumn() {Me.tableTBL116C5O.TBL116FLD002Column}, False)
        Me.Relations.Add(Me.relationFK_TBL114_TBL116C5O)
        Me.relationFK_TBL114_TBL116C1C = New Global.System.Data.DataRelation("FK_TBL114_TBL116C1C", New Global.System.Data.DataColumn() {Me.tableTBL114.TBL114FLD001Column}, New Global.System.Data.DataColumn() {Me.tableTBL116C1C.TBL116FLD002Column}, False)
        Me.Relations.Add(Me.relationFK_TBL114_TBL116C1C)
        Me.relationFK_TBL114_TBL116C2C = New Global.System.Data.DataRelation("FK_TBL114_TBL116C2C", New Global.System.Data.DataColumn() {Me.tableTBL114.TBL114FLD001Column}, New Global.System.Data.DataColumn() {Me.tableTBL116C2C.TBL116FLD002Column}, False)
        Me.Relations.Add(Me.relationFK_TBL114_TBL116C2C)
        Me.relationFK_TBL114_TBL116C3C = New Global.System.Data.DataRelation("FK_TBL114_TBL116C3C", New Global.System.Data.DataColumn() {Me.tableTBL114.TBL114FLD001Column}, New Global.System.Data.DataColumn() {Me.tableTBL116C3C.TBL116FLD002Column}, False)
        Me.Relations.Add(Me.relationFK_TBL114_TBL116C3C)
        Me.relationFK_TBL114_TBL116C4C = New Global.System.Data.DataRelation("FK_TBL114_TBL116C4C", New Global.System.Data.DataColumn() {Me.tableTBL114.TBL114FLD001Column}, New Global.System.Data.DataColumn() {Me.tableTBL116C4C.TBL116FLD002Column}, False)
        Me.Relations.Add(Me.relationFK_TBL114_TBL116C4C)
        Me.relationFK_TBL114_TBL116C9C = New Global.System.Data.DataRelation("FK_TBL114_TBL116C9C", New Global.System.Data.DataColumn() {Me.tableTBL114.TBL114FLD001Column}, New Global.System.Data.DataColumn() {Me.tableTBL116C9C.TBL116FLD002Column}, False)
        Me.Relations.Add(Me.relationFK_TBL114_TBL116C9C)
        Me.relationFK_TBL114_TBL116C5C = New Global.System.Data.DataRelation("FK_TBL114_TBL116C5C", New Global.System.Data.DataColumn() {Me.tableTBL114.TBL114FLD001Column}, New Global.System.Data.DataColumn() {Me.tableTBL116C5C.TBL116FLD002Column}, False)
        Me.Relations.Add(Me.relationFK_TBL114_TBL116C5C)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeTBL101() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeTBL102() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeTBL103() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeTBL106() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeTBL108() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeTBL110() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeTBL113() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeContribuablesList() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeTBL103_PERTYPE() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeTBL101_D() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeTBL101_C() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeTBL105_LIB() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeTBL103_PERFIXE() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeTBL103_IDTYPE() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeTBL103_GRPDOS() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeTBL000() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeTBL103_ACTTYPE() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeTBL120() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeTBL103_PROFIL() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeTBL103_HOLTYPE() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeTBL105() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeTBL114() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeTBL116() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeTBL001() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeTBL103_IMPOTTAXE() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeTBL103_EXERCTYPE() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeTBL116C1O() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeTBL116C2O() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeTBL116C3O() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeTBL116C4O() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeTBL116C9O() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeTBL116C5O() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeTBL116C1C() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeTBL116C2C() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeTBL116C3C() As Boolean
        Return False
    End Function
    
End Class
