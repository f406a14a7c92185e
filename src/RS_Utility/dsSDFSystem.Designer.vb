Option Strict Off
Option Explicit On

'The system typed dataset as the UtilityService client names it; the client only passes these tables
'through, so they carry no columns.
Namespace RS_Utility
Partial Public Class dsSDFSystem
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable()>  _
    Partial Public Class aaAAATaskSchedulerSdfDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            Me.TableName = "aaAAATaskSchedulerSdf"
        End Sub
        
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
        End Sub
    End Class
    
    <Global.System.Serializable()>  _
    Partial Public Class sp_DynamicSQLDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            Me.TableName = "sp_DynamicSQL"
        End Sub
        
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
        End Sub
    End Class
    
End Class
End Namespace
