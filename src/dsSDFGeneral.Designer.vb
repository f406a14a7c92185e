Option Strict Off
Option Explicit On

'The general typed dataset that the RS_Common, RS_Setting, RS_Utility and RS_RadarReport clients name
'as dsSDFGeneral; the clients only pass these tables through, so they carry no columns.
Partial Public Class dsSDFGeneral
    Inherits Global.System.Data.DataSet

    <Global.System.Serializable()>  _
    Partial Public Class aaAAAAuditLogDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            Me.TableName = "aaAAAAuditLog"
        End Sub

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class GeneralLookUpDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            Me.TableName = "GeneralLookUp"
        End Sub

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class _CollateParamDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            Me.TableName = "_CollateParam"
        End Sub

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class _CollateParamSettingDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            Me.TableName = "_CollateParamSetting"
        End Sub

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class _RptMailListDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            Me.TableName = "_RptMailList"
        End Sub

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class aaAAARepWizSdfDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            Me.TableName = "aaAAARepWizSdf"
        End Sub

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class aaAAARptDataDependencyListDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            Me.TableName = "aaAAARptDataDependencyList"
        End Sub

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class aaAAARptWizardTemplateSaveDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            Me.TableName = "aaAAARptWizardTemplateSave"
        End Sub

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class paaAAARepWizLookUpDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            Me.TableName = "paaAAARepWizLookUp"
        End Sub

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class paaAAARepWizSDFSelectUngroupReportIDDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            Me.TableName = "paaAAARepWizSDFSelectUngroupReportID"
        End Sub

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class paaAAARptTypeSelectByAssociateByRptTypeDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            Me.TableName = "paaAAARptTypeSelectByAssociateByRptType"
        End Sub

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
        End Sub
    End Class

End Class
