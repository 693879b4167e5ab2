''' <summary>
''' Builds the condition part of a SQL WHERE clause by joining each added condition with AND. It
''' adds no WHERE keyword, and GetString appends a trailing space. A call with an empty column adds
''' nothing. String criteria have single quotes doubled before quoting. addLike skips an empty
''' criteria, while the string addEqual adds column = ''. For example, addLike("NAME", "O'B") then
''' addEqual("ACTIVE", True) yields NAME LIKE '%O''B%' AND ACTIVE = 1.
''' </summary>
Public Class SearchQuery

    Dim _SearchQueryString As String

    Public ReadOnly Property GetString() As String
        Get
            Return _SearchQueryString + " "
        End Get
    End Property

    Public Sub New()
        _SearchQueryString = String.Empty
    End Sub

    Public Sub addLike(ByVal column As String, ByVal Criteria As String)
        If column <> String.Empty And Criteria <> String.Empty Then
            addAND(column + " LIKE '%" + Criteria.Replace("'", "''") + "%'")
        End If
    End Sub

    Public Sub addEqual(ByVal column As String, ByVal Criteria As Integer)
        If column <> String.Empty Then
            addAND(column + " = " + Criteria.ToString())
        End If

    End Sub

    Public Sub addEqual(ByVal column As String, ByVal Criteria As Boolean)
        Dim CriteriaInteger As String = "0"
        If Criteria = True Then
            CriteriaInteger = "1"
        End If

        If column <> String.Empty Then
            addAND(column + " = " + CriteriaInteger)
        End If

    End Sub

    Public Sub addEqual(ByVal column As String, ByVal Criteria As String)
        If column <> String.Empty And Criteria <> String.Empty Then
            addAND(column + " = '" + Criteria.Replace("'", "''") + "'")
        ElseIf column <> String.Empty And Criteria = "" Then
            addAND(column + " = ''")
        End If
    End Sub

    Private Sub addAND(ByVal strTok As String)

        If IsNothing(_SearchQueryString) Or String.IsNullOrEmpty(_SearchQueryString) Then
            _SearchQueryString = strTok
        Else
            _SearchQueryString += " AND " + strTok
        End If

    End Sub

End Class
