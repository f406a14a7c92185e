' Stands in for MdlGlobal of the maker's common library (FendarenCommonLib), which no registry
' serves: only the date-time format that SecurityManager sends, the one ClassExcelFunction writes.

Public Module MdlGlobal

    Public Const g_DefaultDateTimeFormatString As String = "d-MMM-yyyy HH:mm:ss"

End Module
