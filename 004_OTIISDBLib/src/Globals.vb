Imports System.Data.SqlClient

''' <summary>
''' Shared settings of the data-access library: how a save treats concurrency conflicts, which
''' filter an adapter's SELECT gets, and the error log.
''' </summary>
Public Module Globals

    Public Enum ConcurrencyResolusion
        ThrowException
        IgnoreDeleteOnly
        LastOneWin
        LastOneWinPlusIgnorePK
    End Enum

    Public Enum OTIISDBCmdFilterType
        Location
        Site
        DefaultSite
        Client
        ClientOrNULL
        ClientOnDefaultSite
        Enquiry
        InvoiceLine
        CreditNote
        Receipt
        Journal
        InvoiceLinePreview
        Country
        Courier
        CommentVariation
        Comment
        AccountPeriod
        User
        Credential
        ObretroCredential
    End Enum

    Public Sub LogErr(ByVal Message As String)
        Trace.TraceError(Now.ToString("yyyy-MM-dd HH:mm:ss") & " OTIISDBLib: " & Message)
    End Sub

    Public Sub LogSQLErr(ByVal ex As SqlException)
        Dim msg As New System.Text.StringBuilder
        For Each er As SqlError In ex.Errors
            msg.AppendLine("SQL error " & er.Number & " (state " & er.State & ", line " & er.LineNumber & "): " & er.Message)
        Next
        LogErr(msg.ToString & ex.ToString)
    End Sub

End Module
