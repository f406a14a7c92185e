' Stands in for Excel-DNA's ExcelDna.Integration.ExcelDnaUtil, which no registry serves for this use
' (it needs a running Excel): Application is the host's application object. Here the program that
' plays Excel's part sets it to its stand-in Microsoft.Office.Interop.Excel.Application.

Namespace ExcelDna.Integration

    Public NotInheritable Class ExcelDnaUtil

        Private Sub New()
        End Sub

        Public Shared Property Application As Object

    End Class

End Namespace
