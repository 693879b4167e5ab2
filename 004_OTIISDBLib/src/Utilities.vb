' Gathers the row-level error messages from every table of an OTIISDataSet into one string, with
' one line per erroring row.
Imports System.Threading.Thread
Imports System.Data.SqlClient

Public Class Utilities

    Public Shared Function GetInternalDSError(ByVal ds As OTIISDataSet) As String
        Dim ErrList As String = String.Empty

        For Each dt As DataTable In ds.Tables
            Dim drs() As DataRow = dt.GetErrors()
            For Each dr As DataRow In drs
                ErrList &= String.Format("Dataset Error: {0} " & _
                System.Environment.NewLine, dr.RowError)
            Next
        Next

        ' Empty when no row in any table has an error set.
        Return ErrList
    End Function

End Class
