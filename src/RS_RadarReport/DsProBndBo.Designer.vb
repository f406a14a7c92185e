Option Strict Off
Option Explicit On

'The typed dataset that RadarReportServiceClient names as SylaNia.DsProBndBo. PortfolioTrnDetails
'returns sp_RPTMSTTRNDetails with whatever columns the server's result has, so the table fixes none:
'the columns come with the schema in the reply.
Partial Public Class DsProBndBo
    Inherits Global.System.Data.DataSet

    <Global.System.Serializable()>  _
    Partial Public Class sp_RPTMSTTRNDetailsDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            Me.TableName = "sp_RPTMSTTRNDetails"
        End Sub

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
        End Sub
    End Class

End Class
