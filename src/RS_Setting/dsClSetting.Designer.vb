Option Strict Off
Option Explicit On

'The setting typed dataset that the SettingService client names; the client only passes these
'tables through, so they carry no columns.

Namespace RS_Setting

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsClSetting")>  _
Partial Public Class dsClSetting
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable()>  _
    Partial Public Class _SettingDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            Me.TableName = "_Setting"
        End Sub
        
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
        End Sub
    End Class
    
    <Global.System.Serializable()>  _
    Partial Public Class _SettingCategoryDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            Me.TableName = "_SettingCategory"
        End Sub
        
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
        End Sub
    End Class
    
    <Global.System.Serializable()>  _
    Partial Public Class _SettingOptionDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            Me.TableName = "_SettingOption"
        End Sub
        
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
        End Sub
    End Class
    
    <Global.System.Serializable()>  _
    Partial Public Class _aaAAACycleSdfDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            Me.TableName = "_aaAAACycleSdf"
        End Sub
        
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
        End Sub
    End Class
    
End Class
End Namespace
