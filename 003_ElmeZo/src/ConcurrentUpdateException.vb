Imports System.Data.SqlClient

''' <summary>
''' One column of a row that another user changed meanwhile: the value read, the value set here and
''' the value now on the server.
''' </summary>
Public Class ConcurrentDataCell
    Public Property DataColumnName As String
    Public Property OriginalData As Object
    Public Property CurrentData As Object
    Public Property DataOnServer As Object
    Public Property IsPrimaryKey As Boolean
    Public ReadOnly Property IsDifferent() As Boolean
        Get
            Return Not Object.Equals(OriginalData, DataOnServer) OrElse Not Object.Equals(OriginalData, CurrentData)
        End Get
    End Property
End Class

''' <summary>
''' The cells of a row whose update failed on a concurrency check.
''' </summary>
Public Class ConcurrentDataRow
    Private _TableName As String
    Private _Cells As New ArrayList
    Public ReadOnly Property TableName() As String
        Get
            Return _TableName
        End Get
    End Property
    Public ReadOnly Property ConcurrentCellCount() As Integer
        Get
            Return _Cells.Count
        End Get
    End Property
    Public Function GetConcurrentCell(ByVal index As Integer) As ConcurrentDataCell
        Return CType(_Cells(index), ConcurrentDataCell)
    End Function
    Sub New(ByVal row As DataRow)
        _TableName = row.Table.TableName
        Dim version As DataRowVersion = IIf(row.RowState = DataRowState.Deleted, DataRowVersion.Original, DataRowVersion.Current)
        For Each col As DataColumn In row.Table.Columns
            Dim cell As New ConcurrentDataCell
            cell.DataColumnName = col.ColumnName
            cell.IsPrimaryKey = Array.IndexOf(row.Table.PrimaryKey, col) >= 0
            If row.HasVersion(DataRowVersion.Original) Then cell.OriginalData = row(col, DataRowVersion.Original)
            cell.CurrentData = row(col, version)
            _Cells.Add(cell)
        Next
    End Sub
    ''' <summary>
    ''' Selects the row on the server by its primary key.
    ''' </summary>
    Public Function GetSelectCmdWithParam(ByVal conn As SqlConnection) As SqlCommand
        Dim cmd As New SqlCommand()
        cmd.Connection = conn
        Dim where As String = String.Empty
        For Each cell As ConcurrentDataCell In _Cells
            If cell.IsPrimaryKey Then
                If where <> String.Empty Then where &= " AND "
                where &= "[" & cell.DataColumnName & "] = @" & cell.DataColumnName
                cmd.Parameters.AddWithValue("@" & cell.DataColumnName, IIf(cell.OriginalData Is Nothing, cell.CurrentData, cell.OriginalData))
            End If
        Next
        cmd.CommandText = "SELECT * FROM [dbo].[" & _TableName & "] WHERE " & where
        Return cmd
    End Function
End Class

''' <summary>
''' Raised when a row could not be saved because another user changed it since it was read.
''' </summary>
Public Class ConcurrentUpdateException
    Inherits Exception
    Private _ConcurrentDataRow As ConcurrentDataRow
    Private _Topic As String
    Public ReadOnly Property ConcurrentDataRow() As ConcurrentDataRow
        Get
            Return _ConcurrentDataRow
        End Get
    End Property
    Public ReadOnly Property Topic() As String
        Get
            Return _Topic
        End Get
    End Property
    Sub New(ByVal ConcurrentDataRow As ConcurrentDataRow, ByVal Topic As String)
        MyBase.New("The " & Topic & " data you are saving has been changed by another user since you loaded it.")
        _ConcurrentDataRow = ConcurrentDataRow
        _Topic = Topic
    End Sub
    ''' <summary>
    ''' The user who changed the row on the server, as its UpdatedBy column reads now.
    ''' </summary>
    Public ReadOnly Property Updatedby() As String
        Get
            For i As Integer = 0 To _ConcurrentDataRow.ConcurrentCellCount - 1
                Dim cell As ConcurrentDataCell = _ConcurrentDataRow.GetConcurrentCell(i)
                If cell.DataColumnName.Trim.ToUpper = "UPDATEDBY" AndAlso cell.DataOnServer IsNot Nothing Then Return cell.DataOnServer.ToString
            Next
            Return String.Empty
        End Get
    End Property
    Public Function GetDescription(ByVal ColumnName As String) As String
        Return "The field '" & ColumnName & "' of " & _Topic & " was changed by another user. Choose whether to save your value or keep the other user's."
    End Function
End Class

''' <summary>
''' The change a user chose to force onto the server after a conflict.
''' </summary>
Public Class ConcurrentData
    Private _UpdateCmd As String
    Sub New(ByVal UpdateCmd As String)
        _UpdateCmd = UpdateCmd
    End Sub
    Public ReadOnly Property UpdateCmd() As String
        Get
            Return _UpdateCmd
        End Get
    End Property
    Public ReadOnly Property HasDataToUpdate() As Boolean
        Get
            Return Not String.IsNullOrEmpty(_UpdateCmd)
        End Get
    End Property
End Class
