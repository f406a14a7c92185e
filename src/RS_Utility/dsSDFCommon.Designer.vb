Option Strict Off
Option Explicit On

'The common typed dataset as the UtilityService client names it; the client only passes this table
'through, so it carries no columns.
Namespace RS_Utility
Partial Public Class dsSDFCommon
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable()>  _
    Partial Public Class StockViewDropListDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            Me.TableName = "StockViewDropList"
        End Sub
        
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
        End Sub
    End Class
    
End Class
End Namespace
