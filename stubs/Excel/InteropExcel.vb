' Stands in for Excel's object model (Microsoft.Office.Interop.Excel), a host that no registry serves
' and that can't run here: an application with workbooks of named sheets whose cells keep what is
' written to them. Only the members the add-in calls, and what the program that plays Excel's part
' needs to make a workbook with named sheets and read the cells back (Workbooks.Add, Sheets.Add,
' Name, UsedCells).

Namespace Microsoft.Office.Interop.Excel

    Public Enum XlCalculation
        xlCalculationAutomatic = -4105
        xlCalculationManual = -4135
    End Enum

    Public Class Application

        Public Property Calculation As XlCalculation = XlCalculation.xlCalculationAutomatic

        Public ReadOnly Property Workbooks As New Workbooks()

        ''' <summary>The workbook added last, or Nothing.</summary>
        Public ReadOnly Property ActiveWorkbook As _Workbook
            Get
                Return Workbooks.Active
            End Get
        End Property

    End Class

    Public Class Workbooks

        Private ReadOnly _books As New List(Of _Workbook)

        Friend ReadOnly Property Active As _Workbook
            Get
                Return If(_books.Count = 0, Nothing, _books(_books.Count - 1))
            End Get
        End Property

        ''' <summary>Adds an empty workbook, which becomes the active one.</summary>
        Public Function Add() As _Workbook
            Dim book As New _Workbook()
            _books.Add(book)
            Return book
        End Function

    End Class

    Public Class _Workbook

        Public ReadOnly Property Worksheets As New Sheets()

    End Class

    Public Class Sheets
        Implements IEnumerable(Of _Worksheet)

        Private ReadOnly _sheets As New List(Of _Worksheet)

        ''' <summary>The sheet of that name (case-insensitive, as in Excel), or Nothing when there is none.</summary>
        Default Public ReadOnly Property Item(name As String) As _Worksheet
            Get
                Return _sheets.Find(Function(s) String.Equals(s.Name, name, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property

        ''' <summary>Adds an empty sheet of that name, after the others.</summary>
        Public Function Add(name As String) As _Worksheet
            Dim sheet As New _Worksheet(name)
            _sheets.Add(sheet)
            Return sheet
        End Function

        Public Function GetEnumerator() As IEnumerator(Of _Worksheet) Implements IEnumerable(Of _Worksheet).GetEnumerator
            Return _sheets.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function

    End Class

    Public Class _Worksheet

        Private ReadOnly _cells As New Dictionary(Of (Row As Integer, Column As Integer), Object)

        Friend Sub New(name As String)
            Me.Name = name
        End Sub

        Public ReadOnly Property Name As String

        ''' <summary>The value of one cell, 1-based as in Excel; Nothing for a cell never written.</summary>
        Public Property Cells(row As Integer, column As Integer) As Object
            Get
                Dim value As Object = Nothing
                _cells.TryGetValue((row, column), value)
                Return value
            End Get
            Set(value As Object)
                _cells((row, column)) = value
            End Set
        End Property

        ''' <summary>The cells written so far, by row then column.</summary>
        Public ReadOnly Property UsedCells As IEnumerable(Of KeyValuePair(Of (Row As Integer, Column As Integer), Object))
            Get
                Return _cells.OrderBy(Function(c) c.Key.Row).ThenBy(Function(c) c.Key.Column).ToList()
            End Get
        End Property

    End Class

End Namespace
