Option Strict Off
Option Explicit On

'The dsClSetting typed dataset that the SDFTranService client names; the client only passes these
'tables through, so they carry no columns.
Namespace RS_Common
Partial Public Class dsClSetting
    Inherits Global.System.Data.DataSet

    <Global.System.Serializable()>  _
    Partial Public Class BoAAAUPricingFieldDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            Me.TableName = "BoAAAUPricingField"
        End Sub

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
        End Sub
    End Class

End Class
End Namespace
