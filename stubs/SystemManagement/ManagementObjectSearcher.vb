' Stand-in for System.Management (WMI), which Mono does not implement: only the members the project
' calls. Queries are answered from this machine's own facts by Win32Classes.vb.
Imports System.Dynamic
Imports System.Text.RegularExpressions

''' <summary>
''' Answers WMI queries in memory from Win32Classes instances rather than the WMI service, and
''' understands only a FROM class with at most one WHERE equality.
''' </summary>
Public Class ObjectQuery
    Public Property QueryString As String

    Public Sub New(ByVal query As String)
        QueryString = query
    End Sub
End Class

Public Class ManagementObjectSearcher
    Private ReadOnly _query As ObjectQuery

    Public Sub New(ByVal queryString As String)
        Me.New(New ObjectQuery(queryString))
    End Sub

    Public Sub New(ByVal query As ObjectQuery)
        _query = query
    End Sub

    ' Answers "SELECT ... FROM Class [WHERE Property=Value]".
    Public Function [Get]() As ManagementObjectCollection
        ' The select list is ignored, so every instance returned carries all its properties, not
        ' only those named.
        Dim m As Match = Regex.Match(_query.QueryString, "\bfrom\s+(\w+)(?:\s+where\s+(\w+)\s*=\s*'?([^']*?)'?)?\s*$", RegexOptions.IgnoreCase)
        If Not m.Success Then Throw New ArgumentException("Query not supported: " & _query.QueryString)
        Dim found As New List(Of ManagementObject)
        For Each o As ManagementObject In Win32Classes.Instances(m.Groups(1).Value)
            If Not m.Groups(2).Success OrElse String.Equals(Convert.ToString(o(m.Groups(2).Value)), m.Groups(3).Value, StringComparison.OrdinalIgnoreCase) Then found.Add(o)
        Next
        Return New ManagementObjectCollection(found)
    End Function
End Class

Public Class ManagementObjectCollection
    Implements IEnumerable

    Private ReadOnly _items As List(Of ManagementObject)

    Friend Sub New(ByVal items As List(Of ManagementObject))
        _items = items
    End Sub

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return _items.GetEnumerator()
    End Function
End Class

' One WMI instance; its properties are read by name (any case), also late-bound as obj.PropertyName.
Public Class ManagementObject
    Inherits DynamicObject

    Private ReadOnly _properties As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

    Friend Sub New(ByVal ParamArray namesAndValues() As Object)
        For i As Integer = 0 To namesAndValues.Length - 1 Step 2
            _properties(CStr(namesAndValues(i))) = namesAndValues(i + 1)
        Next
    End Sub

    Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
        Get
            Return _properties(propertyName)
        End Get
    End Property

    Public Overrides Function TryGetMember(ByVal binder As GetMemberBinder, ByRef result As Object) As Boolean
        Return _properties.TryGetValue(binder.Name, result)
    End Function
End Class
