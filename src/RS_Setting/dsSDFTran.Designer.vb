Option Strict Off
Option Explicit On

Namespace RS_Setting
Partial Public Class dsSDFTran
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("aaAAAFundGrpAssignSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaAAAFundGrpAssignSdfDataTable(ds.Tables("aaAAAFundGrpAssignSdf")))
            End If
            If (Not (ds.Tables("aaAAAFundTypeSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaAAAFundTypeSdfDataTable(ds.Tables("aaAAAFundTypeSdf")))
            End If
            If (Not (ds.Tables("aaAAAFundSdfLookUp")) Is Nothing) Then
                MyBase.Tables.Add(New aaAAAFundSdfLookUpDataTable(ds.Tables("aaAAAFundSdfLookUp")))
            End If
            If (Not (ds.Tables("v_BoAAAFundPrefixSdf")) Is Nothing) Then
                MyBase.Tables.Add(New v_BoAAAFundPrefixSdfDataTable(ds.Tables("v_BoAAAFundPrefixSdf")))
            End If
            If (Not (ds.Tables("paaAAAFundSdfList")) Is Nothing) Then
                MyBase.Tables.Add(New paaAAAFundSdfListDataTable(ds.Tables("paaAAAFundSdfList")))
            End If
            If (Not (ds.Tables("paaAAAFundSdfLookUp")) Is Nothing) Then
                MyBase.Tables.Add(New paaAAAFundSdfLookUpDataTable(ds.Tables("paaAAAFundSdfLookUp")))
            End If
            If (Not (ds.Tables("paaAAAFundGrpSdfLookUp")) Is Nothing) Then
                MyBase.Tables.Add(New paaAAAFundGrpSdfLookUpDataTable(ds.Tables("paaAAAFundGrpSdfLookUp")))
            End If
            If (Not (ds.Tables("aaAAAStrategySdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaAAAStrategySdfDataTable(ds.Tables("aaAAAStrategySdf")))
            End If
            If (Not (ds.Tables("aaAAAStrategyStockSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaAAAStrategyStockSdfDataTable(ds.Tables("aaAAAStrategyStockSdf")))
            End If
            If (Not (ds.Tables("aaAAAStrategyStockSdfSelectByStrategyExchange")) Is Nothing) Then
                MyBase.Tables.Add(New aaAAAStrategyStockSdfSelectByStrategyExchangeDataTable(ds.Tables("aaAAAStrategyStockSdfSelectByStrategyExchange")))
            End If
            If (Not (ds.Tables("tbl_aaAAAFundSDFAll")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_aaAAAFundSDFAllDataTable(ds.Tables("tbl_aaAAAFundSDFAll")))
            End If
            If (Not (ds.Tables("aaAAAFundGrpSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaAAAFundGrpSdfDataTable(ds.Tables("aaAAAFundGrpSdf")))
            End If
            If (Not (ds.Tables("paaAAASecuritySdfLookUp")) Is Nothing) Then
                MyBase.Tables.Add(New paaAAASecuritySdfLookUpDataTable(ds.Tables("paaAAASecuritySdfLookUp")))
            End If
            If (Not (ds.Tables("aaAAATaxPayerSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaAAATaxPayerSdfDataTable(ds.Tables("aaAAATaxPayerSdf")))
            End If
            If (Not (ds.Tables("aaAAASecuritySdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaAAASecuritySdfDataTable(ds.Tables("aaAAASecuritySdf")))
            End If
            If (Not (ds.Tables("aaAAAAMLAsdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaAAAAMLAsdfDataTable(ds.Tables("aaAAAAMLAsdf")))
            End If
            If (Not (ds.Tables("tbl_aaAAASecuritySDFAll")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_aaAAASecuritySDFAllDataTable(ds.Tables("tbl_aaAAASecuritySDFAll")))
            End If
            If (Not (ds.Tables("aaAAAFundSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaAAAFundSdfDataTable(ds.Tables("aaAAAFundSdf")))
            End If
            If (Not (ds.Tables("aaAAAAmlaTaggingSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaAAAAmlaTaggingSdfDataTable(ds.Tables("aaAAAAmlaTaggingSdf")))
            End If
            If (Not (ds.Tables("aaAAAAmlaTaxPayerSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaAAAAmlaTaxPayerSdfDataTable(ds.Tables("aaAAAAmlaTaxPayerSdf")))
            End If
            If (Not (ds.Tables("aaAAAAddressSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaAAAAddressSdfDataTable(ds.Tables("aaAAAAddressSdf")))
            End If
            If (Not (ds.Tables("aaAAAAmlaPrincipalSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaAAAAmlaPrincipalSdfDataTable(ds.Tables("aaAAAAmlaPrincipalSdf")))
            End If
            If (Not (ds.Tables("aaAAAAmlaControlPersonSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaAAAAmlaControlPersonSdfDataTable(ds.Tables("aaAAAAmlaControlPersonSdf")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableaaAAAFundGrpAssignSdf = CType(MyBase.Tables("aaAAAFundGrpAssignSdf"),aaAAAFundGrpAssignSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaAAAFundGrpAssignSdf) Is Nothing) Then
                Me.tableaaAAAFundGrpAssignSdf.InitVars
            End If
        End If
        Me.tableaaAAAFundTypeSdf = CType(MyBase.Tables("aaAAAFundTypeSdf"),aaAAAFundTypeSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaAAAFundTypeSdf) Is Nothing) Then
                Me.tableaaAAAFundTypeSdf.InitVars
            End If
        End If
        Me.tableaaAAAFundSdfLookUp = CType(MyBase.Tables("aaAAAFundSdfLookUp"),aaAAAFundSdfLookUpDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaAAAFundSdfLookUp) Is Nothing) Then
                Me.tableaaAAAFundSdfLookUp.InitVars
            End If
        End If
        Me.tablev_BoAAAFundPrefixSdf = CType(MyBase.Tables("v_BoAAAFundPrefixSdf"),v_BoAAAFundPrefixSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tablev_BoAAAFundPrefixSdf) Is Nothing) Then
                Me.tablev_BoAAAFundPrefixSdf.InitVars
            End If
        End If
        Me.tablepaaAAAFundSdfList = CType(MyBase.Tables("paaAAAFundSdfList"),paaAAAFundSdfListDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaaAAAFundSdfList) Is Nothing) Then
                Me.tablepaaAAAFundSdfList.InitVars
            End If
        End If
        Me.tablepaaAAAFundSdfLookUp = CType(MyBase.Tables("paaAAAFundSdfLookUp"),paaAAAFundSdfLookUpDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaaAAAFundSdfLookUp) Is Nothing) Then
                Me.tablepaaAAAFundSdfLookUp.InitVars
            End If
        End If
        Me.tablepaaAAAFundGrpSdfLookUp = CType(MyBase.Tables("paaAAAFundGrpSdfLookUp"),paaAAAFundGrpSdfLookUpDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaaAAAFundGrpSdfLookUp) Is Nothing) Then
                Me.tablepaaAAAFundGrpSdfLookUp.InitVars
            End If
        End If
        Me.tableaaAAAStrategySdf = CType(MyBase.Tables("aaAAAStrategySdf"),aaAAAStrategySdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaAAAStrategySdf) Is Nothing) Then
                Me.tableaaAAAStrategySdf.InitVars
            End If
        End If
        Me.tableaaAAAStrategyStockSdf = CType(MyBase.Tables("aaAAAStrategyStockSdf"),aaAAAStrategyStockSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaAAAStrategyStockSdf) Is Nothing) Then
                Me.tableaaAAAStrategyStockSdf.InitVars
            End If
        End If
        Me.tableaaAAAStrategyStockSdfSelectByStrategyExchange = CType(MyBase.Tables("aaAAAStrategyStockSdfSelectByStrategyExchange"),aaAAAStrategyStockSdfSelectByStrategyExchangeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaAAAStrategyStockSdfSelectByStrategyExchange) Is Nothing) Then
                Me.tableaaAAAStrategyStockSdfSelectByStrategyExchange.InitVars
            End If
        End If
        Me.tabletbl_aaAAAFundSDFAll = CType(MyBase.Tables("tbl_aaAAAFundSDFAll"),tbl_aaAAAFundSDFAllDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_aaAAAFundSDFAll) Is Nothing) Then
                Me.tabletbl_aaAAAFundSDFAll.InitVars
            End If
        End If
        Me.tableaaAAAFundGrpSdf = CType(MyBase.Tables("aaAAAFundGrpSdf"),aaAAAFundGrpSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaAAAFundGrpSdf) Is Nothing) Then
                Me.tableaaAAAFundGrpSdf.InitVars
            End If
        End If
        Me.tablepaaAAASecuritySdfLookUp = CType(MyBase.Tables("paaAAASecuritySdfLookUp"),paaAAASecuritySdfLookUpDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaaAAASecuritySdfLookUp) Is Nothing) Then
                Me.tablepaaAAASecuritySdfLookUp.InitVars
            End If
        End If
        Me.tableaaAAATaxPayerSdf = CType(MyBase.Tables("aaAAATaxPayerSdf"),aaAAATaxPayerSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaAAATaxPayerSdf) Is Nothing) Then
                Me.tableaaAAATaxPayerSdf.InitVars
            End If
        End If
        Me.tableaaAAASecuritySdf = CType(MyBase.Tables("aaAAASecuritySdf"),aaAAASecuritySdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaAAASecuritySdf) Is Nothing) Then
                Me.tableaaAAASecuritySdf.InitVars
            End If
        End If
        Me.tableaaAAAAMLAsdf = CType(MyBase.Tables("aaAAAAMLAsdf"),aaAAAAMLAsdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaAAAAMLAsdf) Is Nothing) Then
                Me.tableaaAAAAMLAsdf.InitVars
            End If
        End If
        Me.tabletbl_aaAAASecuritySDFAll = CType(MyBase.Tables("tbl_aaAAASecuritySDFAll"),tbl_aaAAASecuritySDFAllDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_aaAAASecuritySDFAll) Is Nothing) Then
                Me.tabletbl_aaAAASecuritySDFAll.InitVars
            End If
        End If
        Me.tableaaAAAFundSdf = CType(MyBase.Tables("aaAAAFundSdf"),aaAAAFundSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaAAAFundSdf) Is Nothing) Then
                Me.tableaaAAAFundSdf.InitVars
            End If
        End If
        Me.tableaaAAAAmlaTaggingSdf = CType(MyBase.Tables("aaAAAAmlaTaggingSdf"),aaAAAAmlaTaggingSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaAAAAmlaTaggingSdf) Is Nothing) Then
                Me.tableaaAAAAmlaTaggingSdf.InitVars
            End If
        End If
        Me.tableaaAAAAmlaTaxPayerSdf = CType(MyBase.Tables("aaAAAAmlaTaxPayerSdf"),aaAAAAmlaTaxPayerSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaAAAAmlaTaxPayerSdf) Is Nothing) Then
                Me.tableaaAAAAmlaTaxPayerSdf.InitVars
            End If
        End If
        Me.tableaaAAAAddressSdf = CType(MyBase.Tables("aaAAAAddressSdf"),aaAAAAddressSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaAAAAddressSdf) Is Nothing) Then
                Me.tableaaAAAAddressSdf.InitVars
            End If
        End If
        Me.tableaaAAAAmlaPrincipalSdf = CType(MyBase.Tables("aaAAAAmlaPrincipalSdf"),aaAAAAmlaPrincipalSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaAAAAmlaPrincipalSdf) Is Nothing) Then
                Me.tableaaAAAAmlaPrincipalSdf.InitVars
            End If
        End If
        Me.tableaaAAAAmlaControlPersonSdf = CType(MyBase.Tables("aaAAAAmlaControlPersonSdf"),aaAAAAmlaControlPersonSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaAAAAmlaControlPersonSdf) Is Nothing) Then
                Me.tableaaAAAAmlaControlPersonSdf.InitVars
            End If
        End If
        Me.relationFundCode = Me.Relations("FundCode")
        Me.relationFK_aaAAAAMLAsdf_aaAAAFundSdf = Me.Relations("FK_aaAAAAMLAsdf_aaAAAFundSdf")
        Me.relationFK_aaAAAAmlaTaggingSdf_aaAAAFundSdf = Me.Relations("FK_aaAAAAmlaTaggingSdf_aaAAAFundSdf")
        Me.relationFK_aaAAAAmlaTaxPayerSdf_aaAAAFundSdf1 = Me.Relations("FK_aaAAAAmlaTaxPayerSdf_aaAAAFundSdf1")
        Me.relationFK_aaAAAAddressSdf_aaAAAFundSdf = Me.Relations("FK_aaAAAAddressSdf_aaAAAFundSdf")
        Me.relationFK_aaAAAAmlaControlPersonSdf_aaAAAFundSdf = Me.Relations("FK_aaAAAAmlaControlPersonSdf_aaAAAFundSdf")
        Me.relationFK_aaAAAAmlaPrincipalSdf_aaAAAFundSdf = Me.Relations("FK_aaAAAAmlaPrincipalSdf_aaAAAFundSdf")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsSDFTran"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsSDFTran.xsd"
        Me.EnforceConstraints = false
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableaaAAAFundGrpAssignSdf = New aaAAAFundGrpAssignSdfDataTable()
        MyBase.Tables.Add(Me.tableaaAAAFundGrpAssignSdf)
        Me.tableaaAAAFundTypeSdf = New aaAAAFundTypeSdfDataTable()
        MyBase.Tables.Add(Me.tableaaAAAFundTypeSdf)
        Me.tableaaAAAFundSdfLookUp = New aaAAAFundSdfLookUpDataTable()
        MyBase.Tables.Add(Me.tableaaAAAFundSdfLookUp)
        Me.tablev_BoAAAFundPrefixSdf = New v_BoAAAFundPrefixSdfDataTable()
        MyBase.Tables.Add(Me.tablev_BoAAAFundPrefixSdf)
        Me.tablepaaAAAFundSdfList = New paaAAAFundSdfListDataTable()
        MyBase.Tables.Add(Me.tablepaaAAAFundSdfList)
        Me.tablepaaAAAFundSdfLookUp = New paaAAAFundSdfLookUpDataTable()
        MyBase.Tables.Add(Me.tablepaaAAAFundSdfLookUp)
        Me.tablepaaAAAFundGrpSdfLookUp = New paaAAAFundGrpSdfLookUpDataTable()
        MyBase.Tables.Add(Me.tablepaaAAAFundGrpSdfLookUp)
        Me.tableaaAAAStrategySdf = New aaAAAStrategySdfDataTable()
        MyBase.Tables.Add(Me.tableaaAAAStrategySdf)
        Me.tableaaAAAStrategyStockSdf = New aaAAAStrategyStockSdfDataTable()
        MyBase.Tables.Add(Me.tableaaAAAStrategyStockSdf)
        Me.tableaaAAAStrategyStockSdfSelectByStrategyExchange = New aaAAAStrategyStockSdfSelectByStrategyExchangeDataTable()
        MyBase.Tables.Add(Me.tableaaAAAStrategyStockSdfSelectByStrategyExchange)
        Me.tabletbl_aaAAAFundSDFAll = New tbl_aaAAAFundSDFAllDataTable()
        MyBase.Tables.Add(Me.tabletbl_aaAAAFundSDFAll)
        Me.tableaaAAAFundGrpSdf = New aaAAAFundGrpSdfDataTable()
        MyBase.Tables.Add(Me.tableaaAAAFundGrpSdf)
        Me.tablepaaAAASecuritySdfLookUp = New paaAAASecuritySdfLookUpDataTable()
        MyBase.Tables.Add(Me.tablepaaAAASecuritySdfLookUp)
        Me.tableaaAAATaxPayerSdf = New aaAAATaxPayerSdfDataTable()
        MyBase.Tables.Add(Me.tableaaAAATaxPayerSdf)
        Me.tableaaAAASecuritySdf = New aaAAASecuritySdfDataTable()
        MyBase.Tables.Add(Me.tableaaAAASecuritySdf)
        Me.tableaaAAAAMLAsdf = New aaAAAAMLAsdfDataTable()
        MyBase.Tables.Add(Me.tableaaAAAAMLAsdf)
        Me.tabletbl_aaAAASecuritySDFAll = New tbl_aaAAASecuritySDFAllDataTable()
        MyBase.Tables.Add(Me.tabletbl_aaAAASecuritySDFAll)
        Me.tableaaAAAFundSdf = New aaAAAFundSdfDataTable()
        MyBase.Tables.Add(Me.tableaaAAAFundSdf)
        Me.tableaaAAAAmlaTaggingSdf = New aaAAAAmlaTaggingSdfDataTable()
        MyBase.Tables.Add(Me.tableaaAAAAmlaTaggingSdf)
        Me.tableaaAAAAmlaTaxPayerSdf = New aaAAAAmlaTaxPayerSdfDataTable()
        MyBase.Tables.Add(Me.tableaaAAAAmlaTaxPayerSdf)
        Me.tableaaAAAAddressSdf = New aaAAAAddressSdfDataTable()
        MyBase.Tables.Add(Me.tableaaAAAAddressSdf)
        Me.tableaaAAAAmlaPrincipalSdf = New aaAAAAmlaPrincipalSdfDataTable()
        MyBase.Tables.Add(Me.tableaaAAAAmlaPrincipalSdf)
        Me.tableaaAAAAmlaControlPersonSdf = New aaAAAAmlaControlPersonSdfDataTable()
        MyBase.Tables.Add(Me.tableaaAAAAmlaControlPersonSdf)
        Me.relationFundCode = New Global.System.Data.DataRelation("FundCode", New Global.System.Data.DataColumn() {Me.tableaaAAAFundSdf.qFundCodeColumn}, New Global.System.Data.DataColumn() {Me.tableaaAAAFundGrpAssignSdf.qFundCodeColumn}, false)
        Me.Relations.Add(Me.relationFundCode)
        Me.relationFK_aaAAAAMLAsdf_aaAAAFundSdf = New Global.System.Data.DataRelation("FK_aaAAAAMLAsdf_aaAAAFundSdf", New Global.System.Data.DataColumn() {Me.tableaaAAAFundSdf.qFundCodeColumn}, New Global.System.Data.DataColumn() {Me.tableaaAAAAMLAsdf.qFundCodeColumn}, false)
        Me.Relations.Add(Me.relationFK_aaAAAAMLAsdf_aaAAAFundSdf)
        Me.relationFK_aaAAAAmlaTaggingSdf_aaAAAFundSdf = New Global.System.Data.DataRelation("FK_aaAAAAmlaTaggingSdf_aaAAAFundSdf", New Global.System.Data.DataColumn() {Me.tableaaAAAFundSdf.qFundCodeColumn}, New Global.System.Data.DataColumn() {Me.tableaaAAAAmlaTaggingSdf.qFundCodeColumn}, false)
        Me.Relations.Add(Me.relationFK_aaAAAAmlaTaggingSdf_aaAAAFundSdf)
        Me.relationFK_aaAAAAmlaTaxPayerSdf_aaAAAFundSdf1 = New Global.System.Data.DataRelation("FK_aaAAAAmlaTaxPayerSdf_aaAAAFundSdf1", New Global.System.Data.DataColumn() {Me.tableaaAAAFundSdf.qFundCodeColumn}, New Global.System.Data.DataColumn() {Me.tableaaAAAAmlaTaxPayerSdf.qFundCodeColumn}, false)
        Me.Relations.Add(Me.relationFK_aaAAAAmlaTaxPayerSdf_aaAAAFundSdf1)
        Me.relationFK_aaAAAAddressSdf_aaAAAFundSdf = New Global.System.Data.DataRelation("FK_aaAAAAddressSdf_aaAAAFundSdf", New Global.System.Data.DataColumn() {Me.tableaaAAAFundSdf.qFundCodeColumn}, New Global.System.Data.DataColumn() {Me.tableaaAAAAddressSdf.qFundCodeColumn}, false)
        Me.Relations.Add(Me.relationFK_aaAAAAddressSdf_aaAAAFundSdf)
        Me.relationFK_aaAAAAmlaControlPersonSdf_aaAAAFundSdf = New Global.System.Data.DataRelation("FK_aaAAAAmlaControlPersonSdf_aaAAAFundSdf", New Global.System.Data.DataColumn() {Me.tableaaAAAFundSdf.qFundCodeColumn}, New Global.System.Data.DataColumn() {Me.tableaaAAAAmlaControlPersonSdf.qFundCodeColumn}, false)
        Me.Relations.Add(Me.relationFK_aaAAAAmlaControlPersonSdf_aaAAAFundSdf)
        Me.relationFK_aaAAAAmlaPrincipalSdf_aaAAAFundSdf = New Global.System.Data.DataRelation("FK_aaAAAAmlaPrincipalSdf_aaAAAFundSdf", New Global.System.Data.DataColumn() {Me.tableaaAAAFundSdf.qFundCodeColumn}, New Global.System.Data.DataColumn() {Me.tableaaAAAAmlaPrincipalSdf.qFundCodeColumn}, false)
        Me.Relations.Add(Me.relationFK_aaAAAAmlaPrincipalSdf_aaAAAFundSdf)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeaaAAAFundGrpAssignSdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeaaAAAFundTypeSdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeaaAAAFundSdfLookUp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializev_BoAAAFundPrefixSdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializepaaAAAFundSdfList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializepaaAAAFundSdfLookUp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializepaaAAAFundGrpSdfLookUp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeaaAAAStrategySdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeaaAAAStrategyStockSdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeaaAAAStrategyStockSdfSelectByStrategyExchange() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializetbl_aaAAAFundSDFAll() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeaaAAAFundGrpSdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializepaaAAASecuritySdfLookUp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeaaAAATaxPayerSdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeaaAAASecuritySdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeaaAAAAMLAsdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializetbl_aaAAASecuritySDFAll() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeaaAAAFundSdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeaaAAAAmlaTaggingSdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeaaAAAAmlaTaxPayerSdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeaaAAAAddressSdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeaaAAAAmlaPrincipalSdf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeaaAAAAmlaControlPersonSdf() As Boolean
        Return false
    End Function
    
End Class
End Namespace
