' Stand-in for the Fendaren server (the real one can't be had): its access to the PostgreSQL database
' that stubs/db/start-db.sh loads. SQL that a client sends runs as sent (RunQuery); the server's own
' SQL takes its values as parameters @p0, @p1, ... (Query, Execute).
Imports System.Text.RegularExpressions
Imports Npgsql

Public Class Database
    Public Shared ConnectionString As String

    ' Each result set becomes a table; SQL that returns none answers one empty table. PostgreSQL
    ' answers an unquoted column name in lower case: it gets back the case the SQL writes it in.
    Public Shared Function RunQuery(sql As String) As DataSet
        Dim ds As New DataSet
        Using conn As New NpgsqlConnection(ConnectionString), adapter As New NpgsqlDataAdapter(sql, conn)
            adapter.Fill(ds)
        End Using
        If ds.Tables.Count = 0 Then ds.Tables.Add("Table")
        For Each column As DataColumn In ds.Tables.Cast(Of DataTable).SelectMany(Function(t) t.Columns.Cast(Of DataColumn))
            Dim written As Match = Regex.Match(sql, "\b" & Regex.Escape(column.ColumnName) & "\b", RegexOptions.IgnoreCase)
            If column.ColumnName = column.ColumnName.ToLowerInvariant() AndAlso written.Success Then column.ColumnName = written.Value
        Next
        Return ds
    End Function

    Public Shared Function Query(sql As String, ParamArray values() As Object) As DataTable
        Return Fill(New DataTable("Table"), sql, values)
    End Function

    ' Fills a typed table: its columns take the result's columns of the same name in any case
    ' (PostgreSQL answers unquoted names in lower case); the result's other columns are added
    Public Shared Function Fill(Of T As DataTable)(table As T, sql As String, ParamArray values() As Object) As T
        Using conn As New NpgsqlConnection(ConnectionString), adapter As New NpgsqlDataAdapter(NewCommand(sql, conn, values))
            adapter.Fill(table)
        End Using
        Return table
    End Function

    ' Answers the number of rows changed
    Public Shared Function Execute(sql As String, ParamArray values() As Object) As Integer
        Using conn As New NpgsqlConnection(ConnectionString), command = NewCommand(sql, conn, values)
            conn.Open()
            Return command.ExecuteNonQuery()
        End Using
    End Function

    Private Shared Function NewCommand(sql As String, conn As NpgsqlConnection, values() As Object) As NpgsqlCommand
        Dim command As New NpgsqlCommand(sql, conn)
        For i As Integer = 0 To values.Length - 1
            command.Parameters.AddWithValue("p" & i, If(values(i), DBNull.Value))
        Next
        Return command
    End Function

End Class
