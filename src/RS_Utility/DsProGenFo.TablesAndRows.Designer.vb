Option Strict Off
Option Explicit On

'The rest of the typed DsProGenFo dataset that DsProGenFo.Designer.vb and DsProGenFo.FoCTMPositionTrn.Designer.vb
'begin: the dataset, the FoAAAInstructionTrn and FoCTMPositionTrn constructors, rows and row events,
'and the tables that the CommonService and UtilityService clients pass through (no columns).
Namespace RS_Utility
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsProGenFo")>  _
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    Private tableFoAAAInstructionTrn As FoAAAInstructionTrnDataTable
    
    Private tableFoCTMPositionTrn As FoCTMPositionTrnDataTable
    
    Private tableBoAAAPositionMstHst_Overview As BoAAAPositionMstHst_OverviewDataTable
    
    Private tablepBoAAANavTwrrHstProductMarketValueChartData As pBoAAANavTwrrHstProductMarketValueChartDataDataTable
    
    Private tableFoIntBloombergAIMTrn As FoIntBloombergAIMTrnDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property FoAAAInstructionTrn() As FoAAAInstructionTrnDataTable
        Get
            Return Me.tableFoAAAInstructionTrn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property FoCTMPositionTrn() As FoCTMPositionTrnDataTable
        Get
            Return Me.tableFoCTMPositionTrn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property BoAAAPositionMstHst_Overview() As BoAAAPositionMstHst_OverviewDataTable
        Get
            Return Me.tableBoAAAPositionMstHst_Overview
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property pBoAAANavTwrrHstProductMarketValueChartData() As pBoAAANavTwrrHstProductMarketValueChartDataDataTable
        Get
            Return Me.tablepBoAAANavTwrrHstProductMarketValueChartData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property FoIntBloombergAIMTrn() As FoIntBloombergAIMTrnDataTable
        Get
            Return Me.tableFoIntBloombergAIMTrn
        End Get
    End Property
    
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
    Private Sub InitClass()
        Me.DataSetName = "DsProGenFo"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsProGenFo.xsd"
        Me.EnforceConstraints = true
        Me.tableFoAAAInstructionTrn = New FoAAAInstructionTrnDataTable()
        MyBase.Tables.Add(Me.tableFoAAAInstructionTrn)
        Me.tableFoCTMPositionTrn = New FoCTMPositionTrnDataTable()
        MyBase.Tables.Add(Me.tableFoCTMPositionTrn)
        Me.tableBoAAAPositionMstHst_Overview = New BoAAAPositionMstHst_OverviewDataTable()
        MyBase.Tables.Add(Me.tableBoAAAPositionMstHst_Overview)
        Me.tablepBoAAANavTwrrHstProductMarketValueChartData = New pBoAAANavTwrrHstProductMarketValueChartDataDataTable()
        MyBase.Tables.Add(Me.tablepBoAAANavTwrrHstProductMarketValueChartData)
        Me.tableFoIntBloombergAIMTrn = New FoIntBloombergAIMTrnDataTable()
        MyBase.Tables.Add(Me.tableFoIntBloombergAIMTrn)
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub FoAAAInstructionTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As FoAAAInstructionTrnRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub FoCTMPositionTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As FoCTMPositionTrnRowChangeEvent)
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FoAAAInstructionTrnDataTable
        
        Private columnqInstructionID As Global.System.Data.DataColumn
        
        Private columnqRepresentativeID As Global.System.Data.DataColumn
        
        Private columnTradeDate As Global.System.Data.DataColumn
        
        Private columnSettleDate As Global.System.Data.DataColumn
        
        Private columnqTrnCode As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnqProductType As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnUnit As Global.System.Data.DataColumn
        
        Private columnPrice As Global.System.Data.DataColumn
        
        Private columnDCI_CurrencyPair As Global.System.Data.DataColumn
        
        Private columnDCI_BaseCurrency As Global.System.Data.DataColumn
        
        Private columnDCI_AltCurrency As Global.System.Data.DataColumn
        
        Private columnDCI_Tenor As Global.System.Data.DataColumn
        
        Private columnDCI_SpotRate As Global.System.Data.DataColumn
        
        Private columnDCI_StrikeRate As Global.System.Data.DataColumn
        
        Private columnDCI_Yield As Global.System.Data.DataColumn
        
        Private columnFX_BuyCur As Global.System.Data.DataColumn
        
        Private columnFX_SellCur As Global.System.Data.DataColumn
        
        Private columnFX_BuyRetailAmt As Global.System.Data.DataColumn
        
        Private columnFX_SellRetailAmt As Global.System.Data.DataColumn
        
        Private columnFX_ExchgRateRetail As Global.System.Data.DataColumn
        
        Private columnFX_SettCurrency As Global.System.Data.DataColumn
        
        Private columnFX_CurrencyPair As Global.System.Data.DataColumn
        
        Private columnDIS_FundManager As Global.System.Data.DataColumn
        
        Private columnDIS_Market As Global.System.Data.DataColumn
        
        Private columnDIS_PriceLimit As Global.System.Data.DataColumn
        
        Private columnPlacedVia As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnRemark As Global.System.Data.DataColumn
        
        Private columnEmail_Status As Global.System.Data.DataColumn
        
        Private columnCreated_TimeStamp As Global.System.Data.DataColumn
        
        Private columnCreated_User As Global.System.Data.DataColumn
        
        Private columnCancelled_TimeStamp As Global.System.Data.DataColumn
        
        Private columnCancelled_User As Global.System.Data.DataColumn
        
        Private columnExecuted_TimeStamp As Global.System.Data.DataColumn
        
        Private columnExecuted_User As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FoAAAInstructionTrn"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As FoAAAInstructionTrnRow
            Get
                Return CType(Me.Rows(index),FoAAAInstructionTrnRow)
            End Get
        End Property
    End Class
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FoCTMPositionTrnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FoCTMPositionTrn"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
    End Class
    
    <Global.System.Serializable()>  _
    Partial Public Class BoAAAPositionMstHst_OverviewDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            Me.TableName = "BoAAAPositionMstHst_Overview"
        End Sub
        
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
        End Sub
    End Class
    
    <Global.System.Serializable()>  _
    Partial Public Class pBoAAANavTwrrHstProductMarketValueChartDataDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            Me.TableName = "pBoAAANavTwrrHstProductMarketValueChartData"
        End Sub
        
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
        End Sub
    End Class
    
    <Global.System.Serializable()>  _
    Partial Public Class FoIntBloombergAIMTrnDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            Me.TableName = "FoIntBloombergAIMTrn"
        End Sub
        
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Partial Public Class FoAAAInstructionTrnRow
        Inherits Global.System.Data.DataRow
        
    
    Private tableFoAAAInstructionTrn As FoAAAInstructionTrnDataTable    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFoAAAInstructionTrn = CType(Me.Table,FoAAAInstructionTrnDataTable)
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Partial Public Class FoCTMPositionTrnRow
        Inherits Global.System.Data.DataRow
        
    
    Private tableFoCTMPositionTrn As FoCTMPositionTrnDataTable    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFoCTMPositionTrn = CType(Me.Table,FoCTMPositionTrnDataTable)
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class FoAAAInstructionTrnRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FoAAAInstructionTrnRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As FoAAAInstructionTrnRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As FoAAAInstructionTrnRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class FoCTMPositionTrnRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FoCTMPositionTrnRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As FoCTMPositionTrnRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As FoCTMPositionTrnRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
End Namespace
