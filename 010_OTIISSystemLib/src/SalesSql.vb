Imports System.Data.SqlClient

''' <summary>
''' Direct SQL of the sales objects: prospects and their online orders live in the web
''' database (TELTELIN_WEB), reached with the program's connection string as OTIISDB does.
''' Values always go in as parameters @p0, @p1, ... in the order given.
''' </summary>
Friend Module SalesSql

    Friend Const WebDB As String = "[TELTELIN_WEB].dbo."

    Private Function Command(ByVal Sql As String, ByVal Values As Object()) As SqlCommand
        Dim cmd As New SqlCommand(Sql, New SqlConnection(OTIISSystem.ConnectionString))
        For i As Integer = 0 To Values.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, IIf(Values(i) Is Nothing, DBNull.Value, Values(i)))
        Next
        Return cmd
    End Function

    ''' <summary>The rows a SELECT returns, in a table of the given name.</summary>
    Friend Function SalesQuery(ByVal TableName As String, ByVal Sql As String, ByVal ParamArray Values As Object()) As DataTable
        Dim t As New DataTable(TableName)
        Using cmd As SqlCommand = Command(Sql, Values)
            Call New SqlDataAdapter(cmd).Fill(t)
            cmd.Connection.Dispose()
        End Using
        Return t
    End Function

    ''' <summary>Runs a statement; returns the first value it selects, if any.</summary>
    Friend Function SalesExecute(ByVal Sql As String, ByVal ParamArray Values As Object()) As Object
        Using cmd As SqlCommand = Command(Sql, Values)
            Try
                cmd.Connection.Open()
                Return NullIf(cmd.ExecuteScalar())
            Finally
                cmd.Connection.Dispose()
            End Try
        End Using
    End Function

    ''' <summary>Inserts the columns given as name/value pairs; returns the new identity, if the table has one.</summary>
    Friend Function SalesInsert(ByVal Table As String, ByVal Values As IDictionary(Of String, Object)) As Object
        Dim names As New List(Of String)(Values.Keys)
        Dim pars As New List(Of String)
        For i As Integer = 0 To names.Count - 1
            pars.Add("@p" & i)
        Next
        Return SalesExecute("INSERT INTO " & Table & " (" & String.Join(", ", names.ToArray()) & ") VALUES (" & String.Join(", ", pars.ToArray()) & "); SELECT SCOPE_IDENTITY()", New List(Of Object)(Values.Values).ToArray())
    End Function

    ''' <summary>Writes the changed columns of Row to Table, matching the row on KeyColumn.</summary>
    Friend Sub SalesUpdateChanged(ByVal Table As String, ByVal Row As DataRow, ByVal KeyColumn As String)
        If Row.RowState <> DataRowState.Modified Then Return
        Dim sets As New List(Of String)
        Dim vals As New List(Of Object)
        For Each c As DataColumn In Row.Table.Columns
            If c.ColumnName <> KeyColumn AndAlso Not Row(c, DataRowVersion.Original).Equals(Row(c)) Then
                sets.Add(c.ColumnName & "=@p" & vals.Count)
                vals.Add(Row(c))
            End If
        Next
        If sets.Count = 0 Then Return
        vals.Add(Row(KeyColumn))
        SalesExecute("UPDATE " & Table & " SET " & String.Join(", ", sets.ToArray()) & " WHERE " & KeyColumn & "=@p" & (vals.Count - 1), vals.ToArray())
        Row.AcceptChanges()
    End Sub

    ''' <summary>Copies the rows of Source into Target column by name (a typed table, so that callers can cast the rows; an empty one takes Source's columns).</summary>
    Friend Function CopyTypedRows(ByVal Target As DataTable, ByVal Source As DataTable) As DataTable
        If Target.DataSet IsNot Nothing Then Target.DataSet.EnforceConstraints = False
        If Target.Columns.Count = 0 Then
            For Each c As DataColumn In Source.Columns
                Target.Columns.Add(c.ColumnName, c.DataType)
            Next
        End If
        For Each s As DataRow In Source.Rows
            Dim r As DataRow = Target.NewRow()
            For Each c As DataColumn In Target.Columns
                If Source.Columns.Contains(c.ColumnName) AndAlso Not s.IsNull(c.ColumnName) Then r(c) = s(c.ColumnName)
            Next
            Target.Rows.Add(r)
        Next
        Target.AcceptChanges()
        Return Target
    End Function
End Module
