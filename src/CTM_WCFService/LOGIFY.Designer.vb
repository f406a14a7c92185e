Option Strict Off
Option Explicit On

Namespace CTM_WCFService
    
    ''' <summary>
    ''' The log data set that the LOGIFY operations return. The add-in only passes these tables
    ''' through, so they carry no columns of their own.
    ''' </summary>
    Partial Public Class LOGIFY
        Inherits Global.System.Data.DataSet
        
        <Global.System.Serializable()>  _
        Partial Public Class EventTrnDataTable
            Inherits Global.System.Data.DataTable
            
            Public Sub New()
                MyBase.New
                Me.TableName = "EventTrn"
            End Sub
            
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
            End Sub
        End Class
        
        <Global.System.Serializable()>  _
        Partial Public Class RunTime_ClientListDataTable
            Inherits Global.System.Data.DataTable
            
            Public Sub New()
                MyBase.New
                Me.TableName = "RunTime_ClientList"
            End Sub
            
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
            End Sub
        End Class
    End Class
End Namespace
