''' <summary>
''' Base of the domain classes: each one wraps one row of the DataSet that OTIISSystem loaded,
''' reads and writes its columns, and is saved with the rest of the DataSet by SaveChanges.
''' </summary>
Public MustInherit Class OTIISObject
    Friend _Row As DataRow

    Friend Sub New(ByVal Row As DataRow)
        _Row = Row
    End Sub

    ''' <summary>The wrapped row, for callers that bind or filter on it.</summary>
    Public ReadOnly Property Row() As DataRow
        Get
            Return _Row
        End Get
    End Property

    ''' <summary>A NULL column reads as Nothing, which the property's type turns into its default.</summary>
    Protected Function [Get](ByVal Column As String) As Object
        If _Row.IsNull(Column) Then Return Nothing
        Return _Row(Column)
    End Function

    Protected Function GetStr(ByVal Column As String) As String
        If _Row.IsNull(Column) Then Return String.Empty
        Return CStr(_Row(Column))
    End Function

    Protected Sub [Set](ByVal Column As String, ByVal Value As Object)
        If Value Is Nothing Then
            _Row(Column) = DBNull.Value
        Else
            _Row(Column) = Value
        End If
    End Sub

    ''' <summary>The row of TableName that belongs to this object by KeyColumn; with Create, made when missing.</summary>
    Protected Function DetailRow(ByVal TableName As String, ByVal KeyColumn As String, Optional ByVal Create As Boolean = False) As DataRow
        Dim r As DataRow = FirstRow(TableName, KeyColumn & "=" & Q([Get](KeyColumn)))
        If r Is Nothing AndAlso Create Then
            r = NewRow(TableName)
            r(KeyColumn) = _Row(KeyColumn)
            If r.Table.Columns.Contains("Createdby") Then
                r("Createdby") = Sys.Username
                r("DateCreated") = OTIISSystem.ServerTime
            End If
            ' The other fields the table requires start blank (empty text, zero) until they are set.
            For Each c As DataColumn In r.Table.Columns
                If Not c.AllowDBNull AndAlso r.IsNull(c) Then r(c) = If(c.DataType Is GetType(String), String.Empty, Activator.CreateInstance(c.DataType))
            Next
            AddRow(r)
        End If
        Return r
    End Function

    Protected Function GetDetail(ByVal TableName As String, ByVal KeyColumn As String, ByVal Column As String) As Object
        Dim r As DataRow = DetailRow(TableName, KeyColumn)
        If r Is Nothing OrElse r.IsNull(Column) Then Return Nothing
        Return r(Column)
    End Function

    Protected Sub SetDetail(ByVal TableName As String, ByVal KeyColumn As String, ByVal Column As String, ByVal Value As Object)
        Dim r As DataRow = DetailRow(TableName, KeyColumn, True)
        r(Column) = IIf(Value Is Nothing, DBNull.Value, Value)
        Stamp(r)
    End Sub

    ''' <summary>Records who changed the row and when, where the table keeps it.</summary>
    Friend Shared Sub Stamp(ByVal r As DataRow)
        If r.Table.Columns.Contains("Updatedby") Then r("Updatedby") = Sys.Username
        If r.Table.Columns.Contains("LastUpdated") Then r("LastUpdated") = OTIISSystem.ServerTime
    End Sub

    Public Overrides Function Equals(ByVal obj As Object) As Boolean
        Return TypeOf obj Is OTIISObject AndAlso CType(obj, OTIISObject)._Row Is _Row
    End Function

    Public Overrides Function GetHashCode() As Integer
        Return _Row.GetHashCode()
    End Function
End Class

''' <summary>
''' Access to the tables of the loaded DataSet for OTIISSystem and the domain classes.
''' </summary>
Friend Module DataAccess

    Friend ReadOnly Property Sys() As OTIISSystem
        Get
            Return OTIISSystem._Current
        End Get
    End Property

    Friend Function Tbl(ByVal TableName As String) As DataTable
        Return Sys.Data.Tables(TableName)
    End Function

    ''' <summary>The current (not deleted) rows of a table, optionally filtered and sorted.</summary>
    Friend Function Rows(ByVal TableName As String, Optional ByVal Filter As String = "", Optional ByVal Sort As String = "") As DataRow()
        Dim t As DataTable = Tbl(TableName)
        If t Is Nothing Then Return New DataRow() {}
        Return t.Select(Filter, Sort, DataViewRowState.CurrentRows)
    End Function

    Friend Function FirstRow(ByVal TableName As String, ByVal Filter As String) As DataRow
        Dim r As DataRow() = Rows(TableName, Filter)
        If r.Length = 0 Then Return Nothing
        Return r(0)
    End Function

    Friend Function View(ByVal TableName As String, Optional ByVal Filter As String = "", Optional ByVal Sort As String = "") As DataView
        ' lists to show: rows are added through the library, never through a grid's new-row line
        ' (a read-only grid on an empty list that allows new rows fails on Mono when it gets the focus)
        Dim v As New DataView(Tbl(TableName), Filter, Sort, DataViewRowState.CurrentRows)
        v.AllowNew = False
        Return v
    End Function

    Friend Function NewRow(ByVal TableName As String) As DataRow
        Return Tbl(TableName).NewRow()
    End Function

    Friend Function AddRow(ByVal Row As DataRow) As DataRow
        Row.Table.Rows.Add(Row)
        Return Row
    End Function

    ''' <summary>A value written into a RowFilter expression.</summary>
    Friend Function Q(ByVal Value As Object) As String
        If Value Is Nothing Then Return "NULL"
        If TypeOf Value Is String Then Return "'" & CStr(Value).Replace("'", "''") & "'"
        If TypeOf Value Is Date Then Return "#" & CDate(Value).ToString("MM/dd/yyyy HH:mm:ss", Globalization.CultureInfo.InvariantCulture) & "#"
        If TypeOf Value Is Boolean Then Return IIf(CBool(Value), "True", "False")
        Return Convert.ToString(Value, Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>A LIKE condition on several columns for the search boxes of the select forms.</summary>
    Friend Function LikeFilter(ByVal Criteria As String, ByVal ParamArray Columns As String()) As String
        If Criteria Is Nothing OrElse Criteria.Trim.Length = 0 Then Return String.Empty
        Dim c As String = Criteria.Trim.Replace("'", "''").Replace("[", "[[]").Replace("*", "[*]").Replace("%", "[%]")
        Dim parts As New List(Of String)
        For Each col As String In Columns
            parts.Add("Convert(" & col & ", 'System.String') LIKE '%" & c & "%'")
        Next
        Return "(" & String.Join(" OR ", parts.ToArray()) & ")"
    End Function

    Friend Function AndFilter(ByVal ParamArray Filters As String()) As String
        Dim parts As New List(Of String)
        For Each f As String In Filters
            If f IsNot Nothing AndAlso f.Length > 0 Then parts.Add(f)
        Next
        Return String.Join(" AND ", parts.ToArray())
    End Function

    ''' <summary>The next integer key of a table whose key is not an identity column.</summary>
    Friend Function NextID(ByVal TableName As String, ByVal Column As String, Optional ByVal Filter As String = "") As Integer
        Dim m As Object
        If Tbl(TableName).Columns.Contains(Column) Then
            m = Tbl(TableName).Compute("MAX(" & Column & ")", Filter)
        Else
            ' MAX takes a column only: an expression is computed in a column of a copy of the rows the filter keeps.
            Dim t As DataTable = Tbl(TableName).Clone()
            For Each r As DataRow In Tbl(TableName).Select(Filter)
                t.ImportRow(r)
            Next
            t.Columns.Add("NextIDValue", GetType(Integer), Column)
            m = t.Compute("MAX(NextIDValue)", "")
        End If
        If m Is DBNull.Value OrElse m Is Nothing Then Return 1
        Return CInt(m) + 1
    End Function

    ''' <summary>Wraps each row in a domain object.</summary>
    Friend Function Wrap(Of T)(ByVal Source As DataRow(), ByVal Make As Func(Of DataRow, T)) As List(Of T)
        Dim l As New List(Of T)
        For Each r As DataRow In Source
            l.Add(Make(r))
        Next
        Return l
    End Function

    Friend Function NullIf(ByVal Value As Object) As Object
        If Value Is DBNull.Value Then Return Nothing
        Return Value
    End Function
End Module

''' <summary>A view over one table of the loaded DataSet; the typed views add accessors for its rows.</summary>
Partial Public Class OTIISDataView
    Inherits DataView

    Friend Sub New(ByVal TableName As String, Optional ByVal Filter As String = "", Optional ByVal Sort As String = "")
        Me.New(Tbl(TableName), Filter, Sort)
    End Sub

    Friend Sub New(ByVal Table As DataTable, Optional ByVal Filter As String = "", Optional ByVal Sort As String = "")
        MyBase.New(Table, Filter, Sort, DataViewRowState.CurrentRows)
        AllowNew = False ' lists to show, as View's
    End Sub

    Protected Function RowAt(ByVal Index As Integer) As DataRow
        Return Me(Index).Row
    End Function
End Class
