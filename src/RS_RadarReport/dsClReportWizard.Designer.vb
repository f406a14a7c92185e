Option Strict Off
Option Explicit On

'The report wizard typed dataset that RadarReportServiceClient names as SylaNia.dsClReportWizard;
'the client only passes these tables through, so they carry no columns.
Partial Public Class dsClReportWizard
    Inherits Global.System.Data.DataSet

    <Global.System.Serializable()>  _
    Partial Public Class RepQueryDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            Me.TableName = "RepQuery"
        End Sub

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class _ReportWizardTreeDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            Me.TableName = "_ReportWizardTree"
        End Sub

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class aaAAARptQuerySdfDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            Me.TableName = "aaAAARptQuerySdf"
        End Sub

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class aaAAARptUserRptProcSettingDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            Me.TableName = "aaAAARptUserRptProcSetting"
        End Sub

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class paaAAARptWizardTemplateSaveGetListDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            Me.TableName = "paaAAARptWizardTemplateSaveGetList"
        End Sub

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
        End Sub
    End Class

End Class
