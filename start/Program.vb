' The start example: it plays Excel's part for the SylaNia add-in, and no more. It makes a workbook
' (the Excel stand-in in stubs/Excel) with the sheets the functions write to, calls the
' ClassExcelFunction and SecurityManager functions named on its command line (or, with no argument,
' one a line on standard input) as a user's formula or macro would, prints what each returns and,
' at the end, the cells each sheet holds.
'
' A call is written like a formula: Name(arg, arg, ...); an argument that holds a comma goes in
' double quotes; a String() argument takes its items separated by ";"; dates are yyyy-MM-dd.
'
' MsgBox shows real dialogs, so it runs under xvfb-run; Dialogs answers each one as its user would.
Imports System.Globalization
Imports System.Reflection
Imports Microsoft.Office.Interop.Excel
Imports SylaNia.ExcelFunction

Public Module Program

    Public ReadOnly SheetNames As String() = {"Sheet1", "Import"}

    Public Function Main(args As String()) As Integer
        Dim app As New Microsoft.Office.Interop.Excel.Application()
        Dim book As _Workbook = app.Workbooks.Add()
        For Each name As String In SheetNames
            book.Worksheets.Add(name)
        Next
        ExcelDna.Integration.ExcelDnaUtil.Application = app
        Dialogs.Start(AddressOf Console.WriteLine)

        Dim calls As IEnumerable(Of String) = args
        If args.Length = 0 Then calls = ReadLines()
        For Each formula As String In calls
            Console.WriteLine("> " & formula)
            Try
                Console.WriteLine("= " & Shown(Evaluate(formula)))
            Catch ex As Exception
                Console.WriteLine("! " & If(TypeOf ex Is TargetInvocationException, ex.InnerException, ex).Message)
            End Try
        Next

        Console.WriteLine("Calculation: " & app.Calculation.ToString())
        For Each sheet As _Worksheet In book.Worksheets
            Console.WriteLine("[" & sheet.Name & "]")
            For Each cell In sheet.UsedCells
                Console.WriteLine("  R" & cell.Key.Row & "C" & cell.Key.Column & " = " & Shown(cell.Value))
            Next
        Next
        Return 0
    End Function

    Private Iterator Function ReadLines() As IEnumerable(Of String)
        Dim line As String = Console.ReadLine()
        While line IsNot Nothing
            If line.Trim() <> "" Then Yield line.Trim()
            line = Console.ReadLine()
        End While
    End Function

    ''' <summary>Calls the function a formula names, with its arguments converted to the parameters' types.</summary>
    Public Function Evaluate(formula As String) As Object
        Dim open As Integer = formula.IndexOf("("c)
        Dim name As String = If(open < 0, formula, formula.Substring(0, open)).Trim()
        Dim args As List(Of String) = If(open < 0, New List(Of String), SplitArguments(formula.Substring(open + 1, formula.LastIndexOf(")"c) - open - 1)))
        Dim owner As Type = GetType(ClassExcelFunction)
        If name.StartsWith("SecurityManager.", StringComparison.OrdinalIgnoreCase) Then owner = GetType(SecurityManager)
        name = name.Substring(name.LastIndexOf("."c) + 1)

        Dim method As MethodInfo = owner.GetMethods(BindingFlags.Public Or BindingFlags.Static).FirstOrDefault(
            Function(m) String.Equals(m.Name, name, StringComparison.OrdinalIgnoreCase) AndAlso
                        args.Count <= m.GetParameters().Length AndAlso
                        args.Count >= m.GetParameters().Count(Function(p) Not p.IsOptional))
        If method Is Nothing Then Throw New MissingMethodException(owner.Name & " has no function " & name & " that takes " & args.Count & " argument(s)")
        Dim parameters As ParameterInfo() = method.GetParameters()
        Dim values(parameters.Length - 1) As Object
        For i As Integer = 0 To parameters.Length - 1
            values(i) = If(i < args.Count, Converted(args(i), parameters(i).ParameterType), parameters(i).DefaultValue)
        Next
        Dim result As Object = method.Invoke(Nothing, values)
        If method.Name = "GetConnection" AndAlso result = True Then Connected(CStr(values(0)), CStr(values(1)), CStr(values(2)))
        Return If(method.ReturnType Is GetType(Void), "(done)", result)
    End Function

    ''' <summary>
    ''' What a caller of the library does after a successful login on the Fendaren WCF transport:
    ''' on Mono it re-points the four clients it can't open (see FendarenBindings), and it hands
    ''' SecurityManager the logged-on user, which ApplyDataPermission reads.
    ''' </summary>
    Public Sub Connected(user As String, password As String, url As String)
        If url.Contains("SylaNiaService.svc") OrElse url.Contains("/api") Then Return
        If Type.GetType("Mono.Runtime") IsNot Nothing Then FendarenBindings.Repoint(user, password)
        SecurityManager.CurrentUser = FendarenServices.SettingService.Get_UserByUserID(user)(0)
    End Sub

    Private Function SplitArguments(text As String) As List(Of String)
        Dim args As New List(Of String)
        If text.Trim() = "" Then Return args
        Dim current As New Text.StringBuilder()
        Dim quoted As Boolean = False
        For Each c As Char In text
            If c = """"c Then
                quoted = Not quoted
            ElseIf c = ","c AndAlso Not quoted Then
                args.Add(current.ToString().Trim())
                current.Clear()
            Else
                current.Append(c)
            End If
        Next
        args.Add(current.ToString().Trim())
        Return args
    End Function

    Private Function Converted(text As String, type As Type) As Object
        If type Is GetType(String()) Then Return text.Split(";"c).Select(Function(s) s.Trim()).ToArray()
        If type Is GetType(Date) Then Return Date.ParseExact(text, "yyyy-MM-dd", CultureInfo.InvariantCulture)
        Return Convert.ChangeType(text, type, CultureInfo.InvariantCulture)
    End Function

    Private Function Shown(value As Object) As String
        If value Is Nothing Then Return "(nothing)"
        If TypeOf value Is Date Then Return CDate(value).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
        Return Convert.ToString(value, CultureInfo.InvariantCulture)
    End Function

End Module
